' Holds the main form's map state as fixed-size arrays and flags shared by the form's other
' members. GPS points, links, the LM grid, NRoads, RAL and places are each stored as parallel
' arrays, where one index addresses a single item across its name, latitude, longitude and integer
' columns. Booleans track zoom, pan and selection modes alongside the drawing rectangle and
' offsets. The constructor builds the designer controls, and Dispose releases them before the base
' form.
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.IO
Imports System.Globalization.NumberStyles
Imports System.Math
Imports System.Management
Imports Microsoft.VisualBasic.FileIO

Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim minxgps() As Double = New Double(100) {} 'min/max lat/lon
    Dim maxxgps() As Double = New Double(100) {}
    Dim minygps() As Double = New Double(100) {}
    Dim maxygps() As Double = New Double(100) {}
    'GPS data input from file
    Dim nScale As Integer = -1
    ''' <summary>
    ''' The three gps arrays are parallel and each has 120001 slots, indices 0 to 120000; nothing
    ''' here resizes them, so any loader must stay within that bound.
    ''' </summary>
    Public gps_Link() As String = New String(120000) {}
    Public gps_Lat() As Double = New Double(120000) {}
    Public gps_Lon() As Double = New Double(120000) {}
    'Link info
    Public Links(200000, 3) As Long
    ''' <summary>
    ''' Links_Villages has 200001 slots, matching the first dimension of Links (200001 by 4), so one
    ''' link index addresses both.
    ''' </summary>
    Public Links_Villages(200000) As String
    Public nSelectedLink As Long = 0
    Private StringSize As SizeF = New SizeF
    'LM grid info
    Public LM_Name(200000) As String
    Public LM_Lat(200000) As Double
    Public LM_Lon(200000) As Double
    ''' <summary>
    ''' LM is 200001 by 3, and its first dimension matches the LM name, latitude and longitude
    ''' arrays; NRoads, RAL and Places below use the same four-array layout.
    ''' </summary>
    Public LM(200000, 2) As Long
    'NRoads
    Dim NRoads_Name(200000) As String
    Dim NRoads_Lat(200000) As Double
    Dim NRoads_Lon(200000) As Double
    Dim NRoads(200000, 2) As Long
    'RAL
    Dim RAL_Name(200000) As String
    Dim RAL_Lat(200000) As Double
    Dim RAL_Lon(200000) As Double
    Dim RAL(200000, 2) As Long
    'Places
    Public Places_Name(200000) As String
    Public Places_Lat(200000) As Double
    Public Places_Lon(200000) As Double
    Public Places(200000, 2) As Long
    Public nSelectedPlace As Long = 0

    Dim ngps As Long = 0
    Dim nBorders As Long = 0
    Dim nTowns As Long = 0
    Dim mx0 As Double = 1
    Dim my0 As Double = 1

    Dim bZoomin As Boolean = False
    Dim bZoomout As Boolean = False
    Dim bSelectLink As Boolean = False
    Dim bSelectPlace As Boolean = False
    Dim bPan As Boolean = False
    Dim bbPan As Boolean = False
    Private recGPS_width As Integer = 500
    Private recGPS_height As Integer = 500
    Private recGPS_x As Integer = 5
    Private recGPS_y As Integer = 5
    Dim ZoomInfac As Double = 0.5
    Dim dx As Integer = 0
    Dim dy As Integer = 0
    Dim bProgramstarted As Boolean = False
    'Assigning new start/end points
    Dim bNew As Boolean = False
    Dim bNewStart As Boolean = False
    Dim bNewEnd As Boolean = False
    Dim dNewStartLat As Double = 0.0#
    Dim dNewEndLat As Double = 0.0#
    Dim dNewStartLon As Double = 0.0#
    Dim dNewEndLon As Double = 0.0#

    Dim bfreezeGPS As Boolean = True
    Dim bDoneLoading As Boolean = False

    ''' <summary>
    ''' These cursor fields are set before InitializeComponent runs. A missing .cur file in the
    ''' startup folder makes the Cursor constructor throw, so the form cannot be created.
    ''' </summary>
    Public zoominCursor As Cursor = New Cursor(IO.Path.Combine(Application.StartupPath, "zoomin.cur"))
    Public zoomoutCursor As Cursor = New Cursor(IO.Path.Combine(Application.StartupPath, "zoomout.cur"))
    Public PointCursor As Cursor = New Cursor(IO.Path.Combine(Application.StartupPath, "arrow_r.cur"))

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
