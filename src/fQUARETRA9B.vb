' Declares one part of a Windows Forms window: the controls it holds and a block of fields that
' other code reads and writes. Each control field is Friend WithEvents, so any method in another
' part of this partial class can handle its events with a Handles clause. Assigning a new control
' to one of these fields moves those handlers to the new instance. No field in the Global
' Variables region has an initialiser, so each starts at its type's default (False, 0, or Nothing
' for strings) until other code sets it.
Imports ArcViewShapeFileDLL
Imports ArcViewShapeFileDLL.ShapeFileWriter
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are Friend and not Private, code anywhere in the same assembly can
    ''' reach each control directly. Renaming one means updating every Handles clause and every
    ''' outside reference that uses it.
    ''' </summary>
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd0 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfe4 As System.Windows.Forms.PictureBox
    Friend WithEvents cff2 As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LF7de As System.Windows.Forms.Label
    Friend WithEvents LF6de As System.Windows.Forms.Label
    Friend WithEvents LF5de As System.Windows.Forms.Label
    Friend WithEvents LF4de As System.Windows.Forms.Label
    Friend WithEvents LF3de As System.Windows.Forms.Label
    Friend WithEvents LF7d As System.Windows.Forms.Label
    Friend WithEvents LF6d As System.Windows.Forms.Label
    Friend WithEvents LF5d As System.Windows.Forms.Label
    Friend WithEvents LF4d As System.Windows.Forms.Label
    Friend WithEvents LF3d As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents cagloss As System.Windows.Forms.ComboBox
    Friend WithEvents butsbfe5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfe2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' WinForms radio buttons exclude each other only within their parent container, so the rbSH,
    ''' rbSD, rbSkid, rbRQ and rbOPC sets give one choice each only if every set sits in its own
    ''' group box.
    ''' </summary>
    Friend WithEvents rbSH0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSH5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSH4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSH3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSH2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSH1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSD5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSD4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSD3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSD2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSD1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSkid5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSkid4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSkid3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSkid2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbSkid1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents rbRQ5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRQ4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRQ3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRQ2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbRQ1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbRQ4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Unlike the radio buttons, these check boxes toggle independently, so any number of them can
    ''' be checked at the same time.
    ''' </summary>
    Friend WithEvents cbOP4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbOP1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbOP3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbOP2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents rbOPC5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOPC4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOPC3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOPC2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOPC1 As System.Windows.Forms.RadioButton
    Friend WithEvents tEndDesc As System.Windows.Forms.ComboBox
    Friend WithEvents tStartDesc As System.Windows.Forms.ComboBox

#Region "Global Variables"
    ''' <summary>
    ''' These fields are Private, so they are visible in every part of this partial class but not
    ''' outside it.
    ''' </summary>
    Private begincap As Boolean
    Private incvalue As Double
    Private wattereeniSDielogitech As Integer
    Private wstate As String
    ''' <summary>
    ''' Long here is a 64-bit integer. Copying one of these values into a 32-bit Integer field such
    ''' as pfunction or pbutton throws OverflowException when the value is out of Integer range.
    ''' </summary>
    Public nstation As Long, nstation10 As Long
    Public pfunction As Integer, pbutton As Integer
    Public nnn As Long

    ''' <summary>
    ''' These Public fields have no property wrapper, so other forms and modules change them
    ''' directly, with no validation and no change notification.
    ''' </summary>
    Public fileslist As Boolean
    Public strbuf As String
    Public ggastring As String
    ''' <summary>
    ''' strbuflen is stored apart from strbuf. Nothing in this class keeps it equal to strbuf's
    ''' length, so code that changes one must update the other.
    ''' </summary>
    Public strbuflen As Long
    Public p1 As Integer, p2 As Integer
    ''' <summary>
    ''' Each of lat, lon, gtime and elev has an old-prefixed twin of the same Double type. Nothing
    ''' here copies current to old, so code that updates a current value must copy it to its twin
    ''' first if the previous value is to be kept.
    ''' </summary>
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
    ''' <summary>
    ''' fRoadList starts as Nothing. Calling a String member on it before assignment throws
    ''' NullReferenceException, while VB functions such as Len treat Nothing as an empty string.
    ''' </summary>
    Private fRoadList As String


    Public assessor As String

    ''' <summary>
    ''' Widths are kept as String, so any arithmetic on them needs explicit parsing, which fails on
    ''' Nothing, empty or non-numeric text.
    ''' </summary>
    Public roadwidth As String
    Public shoulderwidth As String

    Public hdid As String
    ''' <summary>
    ''' rVCI defaults to 0.0, so an unset value cannot be told apart from a real zero without some
    ''' other flag.
    ''' </summary>
    Public rVCI As Double

    'helper variables used later in database to make textual display of visual condition indicator
    Public regtekm As String

#End Region
End Class
