' Holds the shared state of a Windows Forms form for a pavement condition survey. Fixed-size
' degree arrays, single-character rating codes that all start as "/", and Boolean flags that all
' start False give each new form a blank state. The fields also hold camera and GPS switches,
' config and resource paths, and a reader on Inventory.txt that is opened as soon as the form is
' built. The constructor only builds the designer controls, and Dispose releases the designer's
' component container.
Imports System.IO
Imports System.Data.SqlClient
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Management
Imports System.Drawing.Imaging
Imports System.DirectoryServices
Imports System.IO.Ports
Imports System.Math

Partial Public Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public bCamera As Boolean = False
    ''' <summary>
    ''' Read once while this instance is being built; because Boolean is a value type, later changes
    ''' to fMain.bUseCamera are not seen here.
    ''' </summary>
    Public bUseCamera As Boolean = fMain.bUseCamera
    Public bCancel As Boolean = False
    ''' <summary>
    ''' VB bounds are inclusive, so this is 123 by 6 integers, indexed 0 to 122 and 0 to 5.
    ''' </summary>
    Public dbutton(122, 5) As Integer
    ''' <summary>
    ''' Has 123 entries, indices 0 to 122, the same range as the first dimension of dbutton.
    ''' </summary>
    Public dbuttonExtent(122) As Integer
    Public klaargeload As Boolean = False
    ''' <summary>
    ''' Each fN degree array from f3 to f17 has six entries, indices 0 to 5, all zero at start.
    ''' </summary>
    Public f3degree(5) As Integer 'bm step survey
    Public f4degree(5) As Integer ' rest piece
    Public f5degree(5) As Integer 'surface failures
    Public f6degree(5) As Integer 'cracking
    Public f7degree(5) As Integer 'ag wear
    Public f8degree(5) As Integer 'patching
    Public f9degree(5) As Integer 'bf stone loss
    Public f10degree(5) As Integer 'bc stone loss
    Public f11degree(5) As Integer 'defects in surface course
    Public f12degree(5) As Integer 'defects in ssp
    Public f13degree(5) As Integer 'core structure
    Public f14degree(5) As Integer ' structure cracks
    Public f15degree(5) As Integer 'potholes
    Public f16degree(5) As Integer ' structure patching
    Public f17degree(5) As Integer ' full depth failures
    Public serialreg As Boolean = False
    Public gpsreg As Boolean = False
    ''' <summary>
    ''' Starts at -1, which is below any zero-based index.
    ''' </summary>
    Public prevselectedindex As Long = -1
    Public bsurveystarted As Boolean = False
    ''' <summary>
    ''' bfirstcoordinate starts True and totaldistance starts at zero for every new form instance.
    ''' </summary>
    Public bfirstcoordinate As Boolean = True
    Public totaldistance As Double = 0
    Public SelectedLM As String = "None"
    Public SelectedLMs As String = "None"
    Public SelectedDM As String = "None"
    Public SelectedLink As String = "None"
    Dim fInventory As String = Application.StartupPath & "\Inventory.txt"
    ''' <summary>
    ''' Field initializers run before the body of New, so the file is opened before
    ''' InitializeComponent. If Inventory.txt is missing or locked, the exception escapes and the
    ''' form cannot be constructed.
    ''' </summary>
    Private oInventoryReader As StreamReader = New StreamReader(fInventory)

    Public VERSION As String = "1.0"
    ''' <summary>
    ''' Ends with a separator so plain concatenation works; configfile resolves to the startup
    ''' folder plus resources plus configtmh12.cfg.
    ''' </summary>
    Public dynamicloc As String = Application.StartupPath + (IO.Path.DirectorySeparatorChar & "resources" & IO.Path.DirectorySeparatorChar)
    Public configfile As String = dynamicloc & "configtmh12.cfg"

    ''' <summary>
    ''' Every rating code from here down starts as "/", which marks the blank state of a fresh form.
    ''' </summary>
    Public roadcatvalue As Char = "/"
    Public trfclsvalue As Char = "/"
    Public rdclsvalue As Char = "/"
    Public surfacefailureextent As Char = "/"
    Public surfacefailuredegree As Char = "/"
    Public surfacecracksextent As Char = "/"
    Public surfacecrackSDegree As Char = "/"
    Public surfaceagdegree As Char = "/"
    Public surfaceagextent As Char = "/"
    Public surfacebcdegree As Char = "/"
    Public surfacebcextent As Char = "/"
    Public surfacebfdegree As Char = "/"
    Public surfacebfextent As Char = "/"
    Public surfacedefectextent As Char = "/"
    Public surfacedefectdegree As Char = "/"
    Public structcrackdegree As Char = "/"
    Public structcrackextent As Char = "/"
    Public structcrbldegree As Char = "/"
    Public structcrblextent As Char = "/"
    Public structcrlodegree As Char = "/"
    Public structcrloextent As Char = "/"
    Public structcrtrdegree As Char = "/"
    Public structcrtrextent As Char = "/"
    Public structcrcrdegree As Char = "/"
    Public structcrcrextent As Char = "/"
    Public structpmpdegree As Char = "/"
    Public structpmpextent As Char = "/"
    Public structdefdegree As Char = "/"
    Public structdefextent As Char = "/"
    Public structrutdegree As Char = "/"
    Public structrutextent As Char = "/"
    Public structunddegree As Char = "/"
    Public structundextent As Char = "/"
    Public structpatchdegree As Char = "/"
    Public structpatchextent As Char = "/"
    Public structpatchoccur As Char = "/"
    Public structfailoccur As Char = "/"
    Public structfaildegree As Char = "/"
    Public structfailextent As Char = "/"
    Public structedgedegree As Char = "/"
    Public structedgeextent As Char = "/"
    Public attentionroutinepriority As Char = "/"
    Public attentionresealpriority As Char = "/"
    Public attentionlightrehabpriority As Char = "/"
    Public attentionheavyrehabpriority As Char = "/"
    ''' <summary>
    ''' These three are String rather than Char, so unlike the fields around them they can hold more
    ''' than one character.
    ''' </summary>
    Public overallpavement As String = "/"
    Public ridingquality As String = "/"
    Public skidresistance As String = "/"
    Public pavedshouldercondition As Char = "/"
    Public surfacedrainage As Char = "/"
    Public unpavedshouldercondition As Char = "/"

    ''' <summary>
    ''' Every flag in this and the following groups starts False.
    ''' </summary>
    Public f3dgekies As Boolean = False
    Public f4dgekies As Boolean = False
    Public f5dgekies As Boolean = False
    Public f6dgekies As Boolean = False
    Public f7dgekies As Boolean = False
    Public f8dgekies As Boolean = False
    Public f9dgekies As Boolean = False
    Public f10dgekies As Boolean = False
    Public f11dgekies As Boolean = False
    Public f12dgekies As Boolean = False
    Public f13dgekies As Boolean = False
    Public f14dgekies As Boolean = False
    Public f15dgekies As Boolean = False
    Public f16dgekies As Boolean = False
    Public f17dgekies As Boolean = False

    Public f3egekies As Boolean = False
    Public f4egekies As Boolean = False
    Public f5egekies As Boolean = False
    Public f6egekies As Boolean = False
    Public f7egekies As Boolean = False
    Public f8egekies As Boolean = False
    Public f9egekies As Boolean = False
    Public f10egekies As Boolean = False
    Public f11egekies As Boolean = False
    Public f12egekies As Boolean = False
    Public f13egekies As Boolean = False
    Public f14egekies As Boolean = False
    Public f15egekies As Boolean = False
    Public f16egekies As Boolean = False
    Public f17egekies As Boolean = False

    Public f18gekies As Boolean = False
    Public f19gekies As Boolean = False
    Public f20gekies As Boolean = False
    Public f21gekies As Boolean = False
    Public f22gekies As Boolean = False

    Public attentionroutinegekies As Boolean = False
    Public attentionresealgekies As Boolean = False
    Public attentionlrehabgekies As Boolean = False
    Public attentionhrehabgekies As Boolean = False

    Public overallpavementgekies As Boolean = False
    Public attentiongekies As Boolean = False
    Public startdescgekies As Boolean = False
    Public enddescgekies As Boolean = False
    Public roadgekies As Boolean = False
    Public startgekies As Boolean = False
    Public regiongekies As Boolean = False
    Public roadtypegekies As Boolean = False
    Public endgekies As Boolean = False
    Public ietsfalse As Boolean = False
    Public magsave As Boolean = False
    Public bUseGPS As Boolean = False
    ''' <summary>
    ''' Starts at 0 for each new instance.
    ''' </summary>
    Public oSaveStatus As Integer = 0

    ''' <summary>
    ''' These private text fields all start as empty strings rather than Nothing, so they can be
    ''' concatenated or compared without a null check.
    ''' </summary>
    Private tRouteClass As String = ""
    Private tTraffic As String = ""
    Private tGradient As String = ""
    Private tTerrain As String = ""
    Private tTexture As String = ""
    Private tVoids As String = ""
    Private tALActive As String = ""
    Private tRQ As String = ""
    Private tRQProblem As String = ""
    Private tSkid As String = ""
    Private tSkidProblem As String = ""
    Private tSDrain As String = ""
    Private tSDrainProblem As String = ""
    Private tSHU As String = ""
    Private tSHUProblem As String = ""
    Private tEDProblem As String = ""
    Private tOPC As String = ""
    Private tOPProblems As String = ""
    Private ttRoadType As String = "" '2021 QUARETRA9 New 
    Private tMoist As String = ""  '2021 QUARETRA9 New 

    ''' <summary>
    ''' InitializeComponent builds the designer controls. The field initializers above, including
    ''' the inventory file open and the read of fMain, have already run by then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form cleanup runs even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call, not from the finalizer
            ' path where disposing is False, and only when the designer created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
