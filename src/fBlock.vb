' Declares the form's shared fields and no methods: position, time and elevation values, text
' buffers, counters and roadway descriptors, mostly Public so other code can set them directly.
Imports ArcViewShapeFileDLL
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports System.Xml.XPath
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "intialisation"
    Private begincap As Boolean
    Private incvalue As Double
    Private wattereenisdielogitech As Integer
    Private wstate As String
    Public nstation As Long
    Public nstation10 As Long
    Public pfunction As Integer
    Public pbutton As Integer
    Public nnn As Long
    Public fileslist As Boolean
    Public strbuf As String
    Public ggastring As String
    ''' <summary>
    ''' Held apart from strbuf, so nothing here keeps it equal to that buffer's actual length.
    ''' </summary>
    Public strbuflen As Long
    Public p1 As Integer
    Public p2 As Integer
    ''' <summary>
    ''' Each old value pairs with the current one below it, letting two successive readings be kept
    ''' together.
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
    Private fRoadList As String
    '--------------quaretra-----------new------------

    Public assessor As String
    ''' <summary>
    ''' Widths are stored as text, so numeric use needs a conversion.
    ''' </summary>
    Public roadwidth As String
    Public shoulderwidth As String

    Public hdid As String

    Public rVCI As Double
    Public regtekm As String


#End Region
End Class
