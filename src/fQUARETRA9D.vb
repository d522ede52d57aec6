' Declares the state fields of a Windows Forms form: general flags and counters, GPS reading
' buffers with paired previous and current position values, and road assessment details, with no
' logic of its own.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports ArcViewShapeFileDLLNET
Imports System.ComponentModel
Imports System.Threading
Imports System.DirectoryServices
Imports System.Management
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Security
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Imports AForge
Imports AForge.Video
Imports AForge.Video.DirectShow

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Main form declarations for QUARETRA9"
#Region "Camera"

#End Region '/CAMERA
    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so these four are visible only inside
    ''' this form class.
    ''' </summary>
    Dim begincap As Boolean
    Dim incvalue As Double
    Dim wattereeniSDielogitech As Integer
    Dim wstate As String
    ''' <summary>
    ''' Public fields can be read and changed by any code holding a reference to the form.
    ''' </summary>
    Public nstation As Long
    Public nstation10 As Long
    Public pfunction As Integer
    Public pbutton As Integer
    Public nnn As Long
    Public fileslist As Boolean
    ' GPS reader part
    Public strbuf As String
    Public ggastring As String
    Public strbuflen As Long
    Public p1 As Integer
    Public p2 As Integer
    ''' <summary>
    ''' Each old value sits beside a current one (lat, lon, gtime, elev), so a previous and a
    ''' present reading can be held at once.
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


    ' Road List
    Private fRoadList As String
    ''' <summary>
    ''' Road widths are held as strings, so any arithmetic on them needs a conversion first.
    ''' </summary>
    Public assessor As String '042
    Public roadwidth As String  '043
    Public shoulderwidth As String  '044
    Public hdid As String
    Public rVCI As Double
    Public regtekm As String
#End Region

End Class
