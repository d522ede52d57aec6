' Declares one part of a Windows Forms form class marked as designer-generated: its WithEvents
' control fields, Long counters grouped into regions, mouse and pan state, three bitmaps, file and
' selection strings, and an imported GDI BitBlt function. No methods appear here. Because the
' class is Partial, every other part of fMainGUI shares these fields and can use them by name.
' With Option Explicit On, the compiler rejects any undeclared variable in this file.
Option Explicit On
Imports System.Math
Imports System.Threading
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports ArcViewShapeFileDLLNET
Imports System.DirectoryServices
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.ComponentModel
Imports System.Management
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-visual components so they can be disposed together with the form. It is Nothing
    ''' until something assigns a container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "GUI"
    ''' <summary>
    ''' WithEvents lets Handles clauses in any part of the class attach to these controls. Assigning
    ''' a new control to one of these fields moves the handlers to it. Friend scope exposes each
    ''' control to the whole assembly, not just this form.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents PicGPS As System.Windows.Forms.PictureBox
    Friend WithEvents butPreviousScale As System.Windows.Forms.Button
    Friend WithEvents butInitialScale As System.Windows.Forms.Button
    Friend WithEvents butZoomIn As System.Windows.Forms.Button
    Friend WithEvents butZoomOut As System.Windows.Forms.Button
    Friend WithEvents butPan As System.Windows.Forms.Button
    Friend WithEvents butCentreGPS As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents butSelectLink As System.Windows.Forms.Button
    Friend WithEvents butNewLink As System.Windows.Forms.Button
    Friend WithEvents butMarkNA As System.Windows.Forms.Button
    Friend WithEvents butSetup As System.Windows.Forms.Button
    Friend WithEvents butRedraw As System.Windows.Forms.Button
    Friend WithEvents butDone As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LSelectedLink As System.Windows.Forms.Label
    Friend WithEvents labGPSLat As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListXY As System.Windows.Forms.ListBox
    Friend WithEvents labMousePosition As System.Windows.Forms.Label
    Friend WithEvents labScale As System.Windows.Forms.Label
    Friend WithEvents labLatLon As System.Windows.Forms.Label
    Friend WithEvents butLB As System.Windows.Forms.Button
    Friend WithEvents butLR As System.Windows.Forms.Button
    Friend WithEvents butLBrown As System.Windows.Forms.Button
    Friend WithEvents butLY As System.Windows.Forms.Button
    Friend WithEvents butBLGreen As System.Windows.Forms.Button
    Friend WithEvents butLGreen As System.Windows.Forms.Button
    Friend WithEvents butDR As System.Windows.Forms.Button
    Friend WithEvents butDBrown As System.Windows.Forms.Button
    Friend WithEvents butDY As System.Windows.Forms.Button
    Friend WithEvents butBDGreen As System.Windows.Forms.Button
    Friend WithEvents butDGreen As System.Windows.Forms.Button
    Friend WithEvents butDB As System.Windows.Forms.Button
    Friend WithEvents LFont14 As System.Windows.Forms.Label
    Friend WithEvents LFont10 As System.Windows.Forms.Label
    Friend WithEvents LFont12 As System.Windows.Forms.Label
    Friend WithEvents LFont16 As System.Windows.Forms.Label
    Friend WithEvents LFont08 As System.Windows.Forms.Label
    Friend WithEvents cLinkLabels As System.Windows.Forms.CheckBox
    Friend WithEvents butFit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents labLM As System.Windows.Forms.Label
    Friend WithEvents cShowGrid As System.Windows.Forms.CheckBox
    Friend WithEvents ListLinks As System.Windows.Forms.ListBox
    Friend WithEvents butShpFile As System.Windows.Forms.Button
    ''' <summary>
    ''' This is a component, not a control on the form. It shows nothing until ShowDialog is called,
    ''' and the file it returns is read from its FileName property.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents butUpdateStatus As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cBorders As System.Windows.Forms.CheckBox
    Friend WithEvents cNRoads As System.Windows.Forms.CheckBox
    Friend WithEvents cRALRoads As System.Windows.Forms.CheckBox
    Friend WithEvents cPlaces As System.Windows.Forms.CheckBox
    Friend WithEvents boxSetup As System.Windows.Forms.GroupBox
    Friend WithEvents cmboLM0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmboDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents butCloseSetupBox As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabClickStart As System.Windows.Forms.Label
    Friend WithEvents labClickEnd As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows.Forms.Timer raises Tick on the UI thread. Tick handlers can therefore update these
    ''' controls directly, without Invoke.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents labReadshp As System.Windows.Forms.Label
    Friend WithEvents labStatus As System.Windows.Forms.Label
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents ListLinksdup As System.Windows.Forms.ListBox
    Friend WithEvents cUseBin As System.Windows.Forms.CheckBox
    Friend WithEvents ListVillages As System.Windows.Forms.ListBox
    Friend WithEvents labLMs As System.Windows.Forms.Label
    Friend WithEvents ListStatusNew As System.Windows.Forms.ListBox
    Friend WithEvents lnaVillage As System.Windows.Forms.Label
    Friend WithEvents tnaVillage As System.Windows.Forms.TextBox
    Friend WithEvents rbQUARETRA12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbQUARETRA9 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tAddVillage As System.Windows.Forms.TextBox
    Friend WithEvents ListBMSLinks As System.Windows.Forms.ListBox
    Friend WithEvents tListLinks As System.Windows.Forms.TextBox
    Friend WithEvents tListBMSLinks As System.Windows.Forms.TextBox
    Friend WithEvents labLatLon1 As System.Windows.Forms.Label
    Friend WithEvents cBridges As System.Windows.Forms.CheckBox
    Friend WithEvents cMC As System.Windows.Forms.CheckBox
    Friend WithEvents cLC As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2BMS As System.Windows.Forms.PictureBox
    Friend WithEvents cLCLabels As System.Windows.Forms.CheckBox
    Friend WithEvents cMCLabels As System.Windows.Forms.CheckBox
    Friend WithEvents cBridgesLabels As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox

#End Region
#Region "Map Attributes"

#End Region
#Region "GPS Points"
    ''' <summary>
    ''' Public fields are readable and writable by any code holding a form reference, not only by
    ''' this class. Long is 64-bit and starts at 0.
    ''' </summary>
    Public nLinks As Long
#End Region
#Region "LM Borders"
    ''' <summary>
    ''' These two Public counters start at 0 and can be changed from outside the form.
    ''' </summary>
    Public nLM As Long
    Public nLMVert As Long
#End Region
#Region "Other Roads"
    ''' <summary>
    ''' Private, so only the parts of fMainGUI can change these four counters. Each starts at 0.
    ''' </summary>
    Private nNRoads As Long
    Private nRoadsVert As Long
    Private nRAL As Long
    Private nRALVert As Long
#End Region
#Region "Towns"
    Public nPlaces As Long
    Public nPlacesVert As Long
#End Region
    ''' <summary>
    ''' Starts False. Any drag logic that reads it depends on the mouse handlers setting and
    ''' clearing it in pairs.
    ''' </summary>
    Private bMouseDown As Boolean
    ''' <summary>
    ''' Each name on this line is explicitly typed Double, including the single-letter d. All of
    ''' them start at 0.
    ''' </summary>
    Private sLat As Double, sLon As Double, eLat As Double, eLon As Double, d As Double
    ''' <summary>
    ''' Integer fields start at 0. Until assigned, they read as the origin rather than as an unset
    ''' value.
    ''' </summary>
    Private smx As Integer
    Private smy As Integer
    Private oPic1Top As Integer, oPic1Left As Integer
    Private sShapeFile As String
    ''' <summary>
    ''' Both start at 0. If a pan offset is computed from them before they are set, it is measured
    ''' from the origin.
    ''' </summary>
    Private panX0 As Integer, panY0 As Integer
    ''' <summary>
    ''' All three bitmap fields start as Nothing. A Bitmap holds GDI+ resources, so a bitmap
    ''' replaced in one of these fields keeps those resources until it is disposed or collected.
    ''' </summary>
    Private sbmp As System.Drawing.Bitmap
    Private membmp As System.Drawing.Bitmap
    Private bmp As Bitmap
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string. Code that tests it should allow
    ''' for that.
    ''' </summary>
    Private sStatusFileName As String
    ''' <summary>
    ''' Three String fields declared together. Each starts as Nothing.
    ''' </summary>
    Private curDistrict As String, curLM As String, curLMs As String
    ''' <summary>
    ''' Starts False, so anything gated on this flag stays off until it is set.
    ''' </summary>
    Private bUseGPS As Boolean
    ''' <summary>
    ''' Copies a rectangle of pixels from the source device context to the destination, using the
    ''' raster operation given in dwRop. The handles must be HDCs, for example from Graphics.GetHdc,
    ''' which must later be paired with ReleaseHdc. SetLastError lets Marshal.GetLastWin32Error
    ''' report the cause after a False return. Shared makes it callable without a form instance.
    ''' </summary>
    <DllImport("GDI32.DLL", EntryPoint:="BitBlt", CharSet:=CharSet.Auto, SetLastError:=True)> Public Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As System.Int32) As Boolean
    End Function
End Class
