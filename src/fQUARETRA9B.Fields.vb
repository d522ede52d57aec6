Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    Public bCamera As Boolean = False
    ''' <summary>
    ''' This copies fMain's setting once, at construction. Later changes to fMain.bUseCamera do not
    ''' reach this form.
    ''' </summary>
    Public bUseCamera As Boolean = fMain.bUseCamera

    Public bCancel As Boolean = False
    ''' <summary>
    ''' VB upper bounds are inclusive, so this is 123 rows (0 to 122) by 6 columns (0 to 5).
    ''' </summary>
    Public dbutton(122, 5) As Integer 'represents survey buttons
    ''' <summary>
    ''' Has 123 entries, one per row of dbutton.
    ''' </summary>
    Public dbuttonExtent(122) As Integer
    Public klaargeload As Boolean = False

    ''' <summary>
    ''' Each degree array has six slots, indexed 0 to 5.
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
    ''' Starts at -1, which is outside any valid list index.
    ''' </summary>
    Public prevselectedindex As Long = -1
    Public bsurveystarted As Boolean = False
    Public bfirstcoordinate As Boolean = True
    Public totaldistance As Double = 0.0
    Public SelectedLM As String = "None" 'variabele om LM aan te dui indien so geselekteer!
    Public SelectedLMs As String = "None"
    Public SelectedDM As String = "None"
    Public SelectedLink As String = "None"
    ''' <summary>
    ''' Must stay declared above oInventoryReader, because initializers run in declaration order and
    ''' the reader needs this path already set.
    ''' </summary>
    Dim fInventory As String = Application.StartupPath & "\Inventory.txt"
    ''' <summary>
    ''' Field initializers run before InitializeComponent, so the inventory file is opened as soon
    ''' as the form is constructed. A missing or locked Inventory.txt makes New throw before any
    ''' control exists.
    ''' </summary>
    Dim oInventoryReader As New System.IO.StreamReader(fInventory)
    Public VERSION As String = "1.0"
    ''' <summary>
    ''' The trailing separator lets configfile append a bare file name. This field must stay
    ''' declared above configfile, or configfile would be built from Nothing and point at a bare
    ''' file name.
    ''' </summary>
    Public dynamicloc As String = Application.StartupPath & (IO.Path.DirectorySeparatorChar & "resources" & IO.Path.DirectorySeparatorChar)
    Public configfile As String = dynamicloc & "configtmh12.cfg"


    ''' <summary>
    ''' Each rating below starts as "/" until a value is chosen. As a Char it keeps only one
    ''' character.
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
    ''' These three are Strings rather than Chars, so unlike the ratings above they can hold more
    ''' than one character.
    ''' </summary>
    Public overallpavement As String = "/"
    Public ridingquality As String = "/"
    Public skidresistance As String = "/"
    Public pavedshouldercondition As Char = "/" 'paved shoulder condition
    Public surfacedrainage As Char = "/"
    Public unpavedshouldercondition As Char = "/"

    Public f3dgekies As Boolean = False ' flag to indicate if the degrees field has a value during data gekies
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

    Public f3egekies As Boolean = False 'flag to indicate if the extent field has a value during data gekies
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

    Public f18gekies As Boolean = False 'flag to indicate if an occurence has a value during data gekies
    Public f19gekies As Boolean = False
    Public f20gekies As Boolean = False
    Public f21gekies As Boolean = False
    Public f22gekies As Boolean = False

    Public attentionroutinegekies As Boolean = False ' flags indicating if priority has a value during data gekies
    Public attentionresealgekies As Boolean = False
    Public attentionlrehabgekies As Boolean = False
    Public attentionhrehabgekies As Boolean = False

    Public overallpavementgekies As Boolean = False ' flag indicatine if overall condition summaryhas a value during data gekies
    Public attentiongekies As Boolean = False 'flag indicating if attention required has a value during data gekies

    Public startdescgekies As Boolean = False ' section descriptions flags indicating if they have been gekies succesfully
    Public enddescgekies As Boolean = False
    Public roadgekies As Boolean = False
    Public startgekies As Boolean = False
    Public regiongekies As Boolean = False
    Public roadtypegekies As Boolean = False
    Public endgekies As Boolean = False

    Public ietsfalse As Boolean = False ' flag indicating if survey has been done thusfar

    Public magsave As Boolean = False ' flag indication si there were sads on the lm & the user must be asked if they,ll erase thee lm.
    Public bUseGPS As Boolean = False
    Public oSaveStatus As Integer = 0


    'values that will store incoming problem switch profile variables
    Dim tRouteClass As String = ""
    Dim tTraffic As String = ""
    Dim tGradient As String = ""
    Dim tTerrain As String = ""
    Dim tTexture As String = ""
    Dim tVoids As String = ""
    Dim tALActive As String = ""

    Dim tRQ As String = "" 'riding quality severity value
    Dim tRQProblem As String = "" 'riding quality problem value
    Dim tSkid As String = "" 'skid severity value
    Dim tSkidProblem As String = "" 'skid problem value
    Dim tSDrain As String = "" 'surface drainage severity value
    Dim tSDrainProblem As String = "" 'surface drainage problem value
    Dim tSHU As String = "" 'shoulder seleted value
    Dim tSHUProblem As String = "" 'shoulder problem selected value

    Dim tEDProblem As String = ""


    Dim tOPC As String = ""
    Dim tOPProblems As String = ""

    ''' <summary>
    ''' By the time this runs, every field initializer has already run, including the inventory file
    ''' open and the read of fMain.bUseCamera.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing components throws.
        Try
            ' components stays Nothing when the designer added no components, so it is checked
            ' before use.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer


End Class
