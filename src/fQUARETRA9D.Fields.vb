' Holds the state of a survey entry form: a button grid, per-group degree arrays, single-character
' ratings, selection flags and text fields, each given a starting value when an instance is
' created. Field initializers run before the constructor body, so the camera setting is copied
' from fMain and the inventory file is opened before InitializeComponent builds the controls. The
' constructor only builds the designer controls, and Dispose releases the designer component
' container before handing off to the base form.
Imports System.IO

Partial Public Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public bCamera As Boolean = False
    ''' <summary>
    ''' Copied from fMain once, when this form is constructed; later changes to fMain.bUseCamera are
    ''' not seen by this field.
    ''' </summary>
    Public bUseCamera As Boolean = fMain.bUseCamera
    Public bCancel As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive, so this is 123 rows by 6 columns, indices 0 to 122 and 0 to
    ''' 5.
    ''' </summary>
    Public dbutton(122, 5) As Integer
    ''' <summary>
    ''' 123 entries, one for each dbutton row index 0 to 122.
    ''' </summary>
    Public dbuttonExtent(122) As Integer
    Public klaargeload As Boolean = False
    ''' <summary>
    ''' Each fNdegree array holds six entries, indices 0 to 5; the series runs from f3 to f17,
    ''' fifteen arrays in all.
    ''' </summary>
    Public f3degree(5) As Integer
    Public f4degree(5) As Integer
    Public f5degree(5) As Integer
    Public f6degree(5) As Integer
    Public f7degree(5) As Integer
    Public f8degree(5) As Integer
    Public f9degree(5) As Integer
    Public f10degree(5) As Integer
    Public f11degree(5) As Integer
    Public f12degree(5) As Integer
    Public f13degree(5) As Integer
    Public f14degree(5) As Integer
    Public f15degree(5) As Integer
    Public f16degree(5) As Integer
    Public f17degree(5) As Integer
    Public serialreg As Boolean = False
    Public gpsreg As Boolean = False
    ''' <summary>
    ''' Starts at -1, below any zero-based list index.
    ''' </summary>
    Public prevselectedindex As Long = -1
    Public bsurveystarted As Boolean = False
    Public bfirstcoordinate As Boolean = True
    Public totaldistance As Double = 0
    ''' <summary>
    ''' These four selections start as the text None rather than as an empty string.
    ''' </summary>
    Public SelectedLM As String = "None"
    Public SelectedLMs As String = "None"
    Public SelectedDM As String = "None"
    Public SelectedLink As String = "None"

    ''' <summary>
    ''' Built with a literal backslash, unlike dynamicloc below, which uses DirectorySeparatorChar.
    ''' </summary>
    Dim fInventory As String = Application.StartupPath + "\Inventory.txt"
    ''' <summary>
    ''' Opened as a field initializer, so the file is opened every time the form is constructed; if
    ''' Inventory.txt is absent, the StreamReader constructor throws FileNotFoundException and no
    ''' form instance is created.
    ''' </summary>
    Dim oInventoryReader As StreamReader = New StreamReader(fInventory)

    Public VERSION As String = "1.0"
    ''' <summary>
    ''' Example: with StartupPath C:\App on Windows this gives C:\App\resources\ with a trailing
    ''' separator, so configfile below becomes C:\App\resources\configtmh12.cfg.
    ''' </summary>
    Public dynamicloc As String = Application.StartupPath + (IO.Path.DirectorySeparatorChar & "resources" & IO.Path.DirectorySeparatorChar)
    Public configfile As String = dynamicloc + "configtmh12.cfg"

    'variables
    Public roadcatvalue As Char = "/"
    Public trfclsvalue As Char = "/"
    Public rdclsvalue As Char = "/"

    'text versions of dbutton()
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
    ''' Unlike the Char ratings around them, these three are Strings, so they can hold more than one
    ''' character.
    ''' </summary>
    Public overallpavement As String = "/"
    Public ridingquality As String = "/"

    Public skidresistance As String = "/"

    Public pavedshouldercondition As Char = "/"
    Public surfacedrainage As Char = "/"
    Public unpavedshouldercondition As Char = "/"


    ''' <summary>
    ''' Fifteen flags, f3 to f17, numbered like the fNdegree arrays above; each starts False.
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

    ''' <summary>
    ''' A second run of fifteen flags, f3 to f17, followed by five more numbered f18 to f22; each
    ''' starts False.
    ''' </summary>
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

    Public oSaveStatus As Integer = 0
    'dbutton dim =122, groeps van button regtersvul (e.g. f100 = is die rd klas)

#Region "text variables"

    ''' <summary>
    ''' Private text fields, each starting as an empty string rather than Nothing, so calls such as
    ''' Length or Trim on them do not meet a null reference before they are filled.
    ''' </summary>
    Dim tRouteClass As String = ""
    Dim tTraffic As String = ""
    Dim tGradient As String = ""
    Dim tTerrain As String = ""
    Dim tBlockShape As String = ""
    Dim tLayPattern As String = ""
    Dim tChamfer As String = ""
    Dim tTexture As String = ""
    Dim tVoids As String = ""
    Dim tALActive As String = ""
    Dim tRQ As String = ""
    Dim tRQProblem As String = ""
    Dim tSkid As String = ""
    Dim tSkidProblem As String = ""
    Dim tSDrain As String = ""
    Dim tSDrainProblem As String = ""
    Dim tSHU As String = ""
    Dim tSHUProblem As String = ""
    Dim tEDProblem As String = ""
    Dim tOPC As String = ""
    Dim tOPProblems As String = ""
#End Region

    ''' <summary>
    ''' InitializeComponent runs after all the field initializers above, so the inventory reader is
    ''' already open when the controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws.
        Try
            ' When called from a finalizer, disposing is False and the managed component container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
