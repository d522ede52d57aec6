' Holds the state of a Windows Forms form: pairs of images loaded from a resources folder beside
' the executable, single-character rating values, numbered Boolean flags and arrays, survey and
' selection trackers, and an open reader on an inventory text file. All of it is set up by field
' initializers, which run in declaration order when the form is constructed and before the
' constructor body calls InitializeComponent. If any image or the inventory file does not exist,
' construction throws. Every image path depends on dynamicloc being assigned above the fields that
' use it.
Partial Public Class fBlock
    Inherits System.Windows.Forms.Form

    Public bCamera As Boolean = False

    ''' <summary>
    ''' Copies fMain.bUseCamera once, when this form is constructed. Boolean is a value type, so a
    ''' later change to the fMain value does not reach this field.
    ''' </summary>
    Public bUseCamera As Boolean = fMain.bUseCamera

    Public bCancel As Boolean = False

    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this is a 54-by-6 table indexed 0 to 53 and 0 to
    ''' 5. dbuttonExtent below has 54 entries over the same first index range.
    ''' </summary>
    Dim dbutton(53, 5) As Integer
    Dim dbuttonExtent(53) As Integer

    '<<<<<<<old database>>>>>>>>>>>>>>
    Dim klaargeload As Boolean = False

    ''' <summary>
    ''' Each of these fifteen arrays, f3degree through f17degree, has upper bound 5 and therefore
    ''' six Integer elements, indices 0 to 5, all starting at zero.
    ''' </summary>
    Dim f3degree(5) As Integer
    Dim f4degree(5) As Integer
    Dim f5degree(5) As Integer
    Dim f6degree(5) As Integer
    Dim f7degree(5) As Integer
    Dim f8degree(5) As Integer
    Dim f9degree(5) As Integer
    Dim f10degree(5) As Integer
    Dim f11degree(5) As Integer
    Dim f12degree(5) As Integer
    Dim f13degree(5) As Integer
    Dim f14degree(5) As Integer
    Dim f15degree(5) As Integer
    Dim f16degree(5) As Integer
    Dim f17degree(5) As Integer

    ''' <summary>
    ''' A second run of four six-element arrays, numbered 50 to 53, sized the same way as those
    ''' above.
    ''' </summary>
    Dim f50degree(5) As Integer
    Dim f51degree(5) As Integer
    Dim f52degree(5) As Integer
    Dim f53degree(5) As Integer

    Dim serialreg As Boolean = False
    Dim gpsreg As Boolean = False

    ''' <summary>
    ''' Starts at -1, a value no zero-based index can take, so a first comparison against any real
    ''' index always finds them different.
    ''' </summary>
    Dim prevselectedindex As Long = -1

    Dim iPath As String


    Dim mgstatus As Boolean

    ''' <summary>
    ''' Survey tracking starts with bfirstcoordinate True. firstcoordinate holds Point's default of
    ''' (0,0) until it is set, and totaldistance accumulates from 0.0.
    ''' </summary>
    Dim bsurveystarted As Boolean = False
    Dim bfirstcoordinate As Boolean = True
    Dim firstcoordinate As Point
    Dim totaldistance As Double = 0.0

    ''' <summary>
    ''' SelectedLM and SelectedLMs are Public and reachable from outside this class. Like the
    ''' private SelectedDM and SelectedLink below, they start as the text "None" rather than
    ''' Nothing.
    ''' </summary>
    Public SelectedLM As String = "None"
    Public SelectedLMs As String = "None"
    Dim SelectedDM As String = "None"
    Dim SelectedLink As String = "None"

    ''' <summary>
    ''' The inventory file sits directly in the startup folder, not in the resources subfolder used
    ''' for images and the config file.
    ''' </summary>
    Dim fInventory As String = System.Windows.Forms.Application.StartupPath + "\Inventory.txt"
    ''' <summary>
    ''' Opens the inventory file as soon as the form is constructed, so the file must already exist
    ''' or the constructor throws. fInventory is declared just above, which matters: initializers
    ''' run in textual order, and a reader declared first would see Nothing as its path.
    ''' </summary>
    Dim oInventoryReader As New System.IO.StreamReader(fInventory)

    'fix version
    Dim VERSION As String = "1.0"

    'set images
    Dim dynamicloc As String = System.Windows.Forms.Application.StartupPath & (IO.Path.DirectorySeparatorChar & "resources" & IO.Path.DirectorySeparatorChar)

    ''' <summary>
    ''' dynamicloc already ends with a separator, so file names are appended directly. With a
    ''' startup folder of C:\App this gives C:\App\resources\configtmh12.cfg. Only the path is built
    ''' here; the file is not read by this initializer.
    ''' </summary>
    Dim configfile As String = dynamicloc & "configtmh12.cfg"

    ''' <summary>
    ''' Bitmap.FromFile is the inherited Image.FromFile. It decodes the file now and keeps it open
    ''' for the life of the image, so the files in resources stay locked while the form exists.
    ''' </summary>
    Dim correctarrow As Bitmap = Bitmap.FromFile(dynamicloc & "correct38px.png")
    Dim wrongarrow As Bitmap = Bitmap.FromFile(dynamicloc & "wrong38px.png")

    ''' <summary>
    ''' Each button image comes as an OFF and an ON bitmap, loaded from a plain name and its
    ''' "enabled" variant, for example A.jpg and Aenabled.jpg. These pairs run through the letters A
    ''' to D, the digits 1 to 5 and L1 to L4.
    ''' </summary>
    Dim ABUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "A.jpg")
    Dim ABUTON As Bitmap = Bitmap.FromFile(dynamicloc & "Aenabled.jpg")

    Dim BBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "B.jpg")
    Dim BBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "Benabled.jpg")

    Dim CBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "C.jpg")
    Dim CBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "Cenabled.jpg")

    Dim DBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "D.jpg")
    Dim DBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "Denabled.jpg")

    Dim ONEBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "1.jpg")
    Dim ONEBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "1enabled.jpg")

    Dim TWOBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "2.jpg")
    Dim TWOBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "2enabled.jpg")

    Dim THREEBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "3.jpg")
    Dim THREEBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "3enabled.jpg")

    Dim FOURBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "4.jpg")
    Dim FOURBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "4enabled.jpg")

    Dim FIVEBUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "5.jpg")
    Dim FIVEBUTON As Bitmap = Bitmap.FromFile(dynamicloc & "5enabled.jpg")

    Dim L1BUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "L1.jpg")
    Dim L1BUTON As Bitmap = Bitmap.FromFile(dynamicloc & "L1enabled.jpg")

    Dim L2BUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "L2.jpg")
    Dim L2BUTON As Bitmap = Bitmap.FromFile(dynamicloc & "L2enabled.jpg")

    Dim L3BUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "L3.jpg")
    Dim L3BUTON As Bitmap = Bitmap.FromFile(dynamicloc & "L3enabled.jpg")

    Dim L4BUTOFF As Bitmap = Bitmap.FromFile(dynamicloc & "L4.jpg")
    Dim L4BUTON As Bitmap = Bitmap.FromFile(dynamicloc & "L4enabled.jpg")

    ''' <summary>
    ''' The three attention images are declared with all ON bitmaps first and all OFF bitmaps after,
    ''' unlike the pairs above, and they use lowercase file names.
    ''' </summary>
    Dim BUTattentionAON As Bitmap = Bitmap.FromFile(dynamicloc & "attentionaenabled.jpg")
    Dim BUTattentionBON As Bitmap = Bitmap.FromFile(dynamicloc & "attentionbenabled.jpg")
    Dim BUTattentionCON As Bitmap = Bitmap.FromFile(dynamicloc & "attentioncenabled.jpg")

    Dim BUTattentionAOFF As Bitmap = Bitmap.FromFile(dynamicloc & "attentiona.jpg")
    Dim BUTattentionBOFF As Bitmap = Bitmap.FromFile(dynamicloc & "attentionb.jpg")
    Dim BUTattentionCOFF As Bitmap = Bitmap.FromFile(dynamicloc & "attentionc.jpg")

    ''' <summary>
    ''' Nine graded pairs run from very good down to very poor, with in-between steps. Each pair is
    ''' loaded from an _enabled and a _disabled bitmap.
    ''' </summary>
    Dim BUTOVERALLPAVEMENTverygoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_enabled.bmp")
    Dim BUTOVERALLPAVEMENTverygoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_disabled.bmp")

    Dim BUTOVERALLPAVEMENTvgoodgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_GoodGood_enabled.bmp")
    Dim BUTOVERALLPAVEMENTvgoodgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_GoodGood_disabled.bmp")

    Dim BUTOVERALLPAVEMENTgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Good_enabled.bmp")
    Dim BUTOVERALLPAVEMENTgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Good_disabled.bmp")

    Dim BUTOVERALLPAVEMENTgoodfairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_GoodFair_enabled.bmp")
    Dim BUTOVERALLPAVEMENTgoodfairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_GoodFair_disabled.bmp")

    Dim BUTOVERALLPAVEMENTfairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_enabled.bmp")
    Dim BUTOVERALLPAVEMENTfairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_disabled.bmp")

    Dim BUTOVERALLPAVEMENTfairpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_FairPoor_enabled.bmp")
    Dim BUTOVERALLPAVEMENTfairpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_FairPoor_disabled.bmp")

    Dim BUTOVERALLPAVEMENTpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Poor_enabled.bmp")
    Dim BUTOVERALLPAVEMENTpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Poor_disabled.bmp")

    Dim BUTOVERALLPAVEMENTvpoorpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_PoorVery_Poor_enabled.bmp")
    Dim BUTOVERALLPAVEMENTvpoorpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_PoorVery_Poor_disabled.bmp")

    Dim BUTOVERALLPAVEMENTverypoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_enabled.bmp")
    Dim BUTOVERALLPAVEMENTverypoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_disabled.bmp")


    ''' <summary>
    ''' The bf18 and BF19 sets reload the same nine file pairs as the set above. Every FromFile call
    ''' returns its own Image object, so quaretra12_Very_Good_enabled.bmp, for example, is held four
    ''' times over. Each copy can be drawn or disposed independently.
    ''' </summary>
    Dim bf18vgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_enabled.bmp")
    Dim bf18vgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_disabled.bmp")

    Dim bf18vgoodgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_GoodGood_enabled.bmp")
    Dim bf18vgoodgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_GoodGood_disabled.bmp")

    Dim bf18goodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Good_enabled.bmp")
    Dim bf18goodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Good_disabled.bmp")

    Dim bf18goodfairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_GoodFair_enabled.bmp")
    Dim bf18goodfairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_GoodFair_disabled.bmp")

    Dim bf18fairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_enabled.bmp")
    Dim bf18fairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_disabled.bmp")

    Dim bf18fairpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_FairPoor_enabled.bmp")
    Dim bf18fairpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_FairPoor_disabled.bmp")

    Dim bf18poorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Poor_enabled.bmp")
    Dim bf18poorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Poor_disabled.bmp")

    Dim bf18poorvpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_PoorVery_Poor_enabled.bmp")
    Dim bf18poorvpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_PoorVery_Poor_disabled.bmp")

    Dim bf18vpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_enabled.bmp")
    Dim bf18vpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_disabled.bmp")

    Dim BF19vgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_enabled.bmp")
    Dim BF19vgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_disabled.bmp")

    Dim BF19vgoodgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_GoodGood_enabled.bmp")
    Dim BF19vgoodgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_GoodGood_disabled.bmp")

    Dim BF19goodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Good_enabled.bmp")
    Dim BF19goodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Good_disabled.bmp")

    Dim BF19goodfairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_GoodFair_enabled.bmp")
    Dim BF19goodfairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_GoodFair_disabled.bmp")

    Dim BF19fairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_enabled.bmp")
    Dim BF19fairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_disabled.bmp")

    Dim BF19fairpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_FairPoor_enabled.bmp")
    Dim BF19fairpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_FairPoor_disabled.bmp")

    Dim BF19poorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Poor_enabled.bmp")
    Dim BF19poorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Poor_disabled.bmp")

    Dim BF19poorvpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_PoorVery_Poor_enabled.bmp")
    Dim BF19poorvpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_PoorVery_Poor_disabled.bmp")

    Dim BF19vpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_enabled.bmp")
    Dim BF19vpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_disabled.bmp")

    ''' <summary>
    ''' Bf20 has three pairs: adequate, warning and inadequate. The warning files are loaded again
    ''' for Bf21.
    ''' </summary>
    Dim Bf20adequateON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Adequate_enabled.bmp")
    Dim Bf20adequateOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Adequate_disabled.bmp")

    Dim Bf20warningON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Warning_enabled.bmp")
    Dim Bf20warningOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Warning_disabled.bmp")

    Dim Bf20inadequateON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Inadequate_enabled.bmp")
    Dim Bf20inadequateOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Inadequate_disabled.bmp")

    ''' <summary>
    ''' Bf21 and Bf22 have four pairs each. They reuse file names from the sets above, such as None,
    ''' Very_Good, Fair and Very_Poor, again as separate objects.
    ''' </summary>
    Dim Bf21noneON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_None_enabled.bmp")
    Dim Bf21noneOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_None_disabled.bmp")

    Dim Bf21safeON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Safe_enabled.bmp")
    Dim Bf21safeOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Safe_disabled.bmp")

    Dim Bf21warningON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Warning_enabled.bmp")
    Dim Bf21warningOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Warning_disabled.bmp")

    Dim Bf21unsafeON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Unsafe_enabled.bmp")
    Dim Bf21unsafeOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Unsafe_disabled.bmp")

    Dim Bf22noneON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_None_enabled.bmp")
    Dim Bf22noneOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_None_disabled.bmp")

    Dim Bf22vgoodON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_enabled.bmp")
    Dim Bf22vgoodOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Good_disabled.bmp")

    Dim Bf22fairON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_enabled.bmp")
    Dim Bf22fairOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Fair_disabled.bmp")

    Dim Bf22vpoorON As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_enabled.bmp")
    Dim Bf22vpoorOFF As Bitmap = Bitmap.FromFile(dynamicloc & "quaretra12_Very_Poor_disabled.bmp")

    '<<<<<<<<<<<<<<<<<end of picture definitions>>>>>>>>>>>>>>>>>>>>>
    Dim roadcatvalue As Char = "/"
    ''' <summary>
    ''' Every rating value here starts as "/" until a choice is stored. Most come as degree and
    ''' extent pairs of Char, and the one-character literal converts to Char on assignment.
    ''' </summary>
    Dim trfclsvalue As Char = "/"
    Dim rdclsvalue As Char = "/"
    Dim surfacefailureextent As Char = "/"
    Dim surfacefailuredegree As Char = "/"
    Dim surfacecracksextent As Char = "/"
    Dim surfacecracksdegree As Char = "/"
    Dim surfaceagdegree As Char = "/"
    Dim surfaceagextent As Char = "/"
    Dim surfacebcdegree As Char = "/"
    Dim surfacebcextent As Char = "/"
    Dim surfacebfdegree As Char = "/"
    Dim surfacebfextent As Char = "/"
    Dim surfacedefectextent As Char = "/"
    Dim surfacedefectdegree As Char = "/"
    Dim structcrackdegree As Char = "/"
    Dim structcrackextent As Char = "/"
    Dim structcrbldegree As Char = "/"
    Dim structcrblextent As Char = "/"
    Dim structcrlodegree As Char = "/"
    Dim structcrloextent As Char = "/"
    Dim structcrtrdegree As Char = "/"
    Dim structcrtrextent As Char = "/"
    Dim structcrcrdegree As Char = "/"
    Dim structcrcrextent As Char = "/"
    Dim structpmpdegree As Char = "/"
    Dim structpmpextent As Char = "/"
    Dim structdefdegree As Char = "/"
    Dim structdefextent As Char = "/"
    Dim structrutdegree As Char = "/"
    Dim structrutextent As Char = "/"
    Dim structunddegree As Char = "/"
    Dim structundextent As Char = "/"
    Dim structpatchdegree As Char = "/"
    Dim structpatchextent As Char = "/"
    ''' <summary>
    ''' Patching and failure also carry an occurrence value beside their degree and extent.
    ''' </summary>
    Dim structpatchoccur As Char = "/"
    Dim structfailoccur As Char = "/"
    Dim structfaildegree As Char = "/"
    Dim structfailextent As Char = "/"
    Dim structedgedegree As Char = "/"
    Dim structedgeextent As Char = "/"
    Dim attentionroutinepriority As Char = "/"
    Dim attentionresealpriority As Char = "/"
    Dim attentionlightrehabpriority As Char = "/"
    Dim attentionheavyrehabpriority As Char = "/"
    ''' <summary>
    ''' These three are String rather than Char. Unlike the fields around them they can hold more
    ''' than one character, though they still start as "/".
    ''' </summary>
    Dim overallpavement As String = "/"
    Dim ridingquality As String = "/"
    Dim skidresistance As String = "/"
    Dim pavedshouldercondition As Char = "/"
    Dim surfacedrainage As Char = "/"
    Dim unpavedshouldercondition As Char = "/"

    ''' <summary>
    ''' Fifteen flags numbered 3 to 17, like the f3degree to f17degree arrays, all False at
    ''' construction. The e-prefixed set below repeats the same fifteen numbers.
    ''' </summary>
    Dim f3dgekies As Boolean = False
    Dim f4dgekies As Boolean = False
    Dim f5dgekies As Boolean = False
    Dim f6dgekies As Boolean = False
    Dim f7dgekies As Boolean = False
    Dim f8dgekies As Boolean = False
    Dim f9dgekies As Boolean = False
    Dim f10dgekies As Boolean = False
    Dim f11dgekies As Boolean = False
    Dim f12dgekies As Boolean = False
    Dim f13dgekies As Boolean = False
    Dim f14dgekies As Boolean = False
    Dim f15dgekies As Boolean = False
    Dim f16dgekies As Boolean = False
    Dim f17dgekies As Boolean = False


    Dim f3egekies As Boolean = False
    Dim f4egekies As Boolean = False
    Dim f5egekies As Boolean = False
    Dim f6egekies As Boolean = False
    Dim f7egekies As Boolean = False
    Dim f8egekies As Boolean = False
    Dim f9egekies As Boolean = False
    Dim f10egekies As Boolean = False
    Dim f11egekies As Boolean = False
    Dim f12egekies As Boolean = False
    Dim f13egekies As Boolean = False
    Dim f14egekies As Boolean = False
    Dim f15egekies As Boolean = False
    Dim f16egekies As Boolean = False
    Dim f17egekies As Boolean = False

    ''' <summary>
    ''' Items 18 to 22 and 50 to 53 get a single flag each, rather than the separate d and e flags
    ''' above.
    ''' </summary>
    Dim f18gekies As Boolean = False
    Dim f19gekies As Boolean = False
    Dim f20gekies As Boolean = False
    Dim f21gekies As Boolean = False
    Dim f22gekies As Boolean = False

    Dim f50gekies As Boolean = False
    Dim f51gekies As Boolean = False
    Dim f52gekies As Boolean = False
    Dim f53gekies As Boolean = False

    ''' <summary>
    ''' Four flags named after the four attention priority fields. The separate attentiongekies
    ''' below sits alongside them.
    ''' </summary>
    Dim attentionroutinegekies As Boolean = False
    Dim attentionresealgekies As Boolean = False
    Dim attentionlrehabgekies As Boolean = False
    Dim attentionhrehabgekies As Boolean = False

    Dim overallpavementgekies As Boolean = False
    Dim attentiongekies As Boolean = False
    Dim startdescgekies As Boolean = False
    Dim enddescgekies As Boolean = False


    Dim roadgekies As Boolean = False
    Dim startgekies As Boolean = False
    Dim regiongekies As Boolean = False
    Dim roadtypegekies As Boolean = False
    Dim endgekies As Boolean = False
    Dim ietsfalse As Boolean = False

    Dim magsave As Boolean = False

    Dim bUseGPS As Boolean = False
    Public oSaveStatus As Integer = 0

    ''' <summary>
    ''' Visual Basic runs MyBase.New and then every field initializer above before
    ''' InitializeComponent. So all bitmaps and the inventory reader exist, or construction has
    ''' already thrown, before any control on the form is created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures MyBase.Dispose runs even if disposing the components container
        ' throws, so the form's own handle and controls are still released.
        Try
            ' components is disposed only on an explicit Dispose call, when disposing is True, and
            ' not on the finalizer path. It can be Nothing when the form has no components to
            ' hold.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
