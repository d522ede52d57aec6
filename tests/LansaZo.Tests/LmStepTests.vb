''' <summary>
''' The survey forms 9B, 9D, 9E and 12 with fMain's LM "ALL", as a user has it: a link picked on
''' the map (MapData's WATERBERG / LEPHALALE / Seleka) keeps its district and LM when the form
''' steps to another link. Puts back the status files and the shared config file afterwards.
''' </summary>
Public Class LmStepTests
    Implements IDisposable

    Private ReadOnly saved As New Dictionary(Of String, Byte())

    Public Sub New()
        For Each f As String In {"StatusA.txt", "StatusNewA.txt", Path.Combine("resources", "configtmh12.cfg")}
            Dim p As String = Path.Combine(Application.StartupPath, f)
            saved(p) = If(File.Exists(p), File.ReadAllBytes(p), Nothing)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   With LansaZo.My.MyProject.Forms
                       .fQUARETRA9B = Nothing : .fQUARETRA9D = Nothing : .fQUARETRA9E = Nothing : .fQUARETRA12 = Nothing : .fMainGUI = Nothing
                   End With
                   For Each p In Directory.GetFiles(Ui.Main().tDataDirectoryData.Text.Replace("\"c, Path.DirectorySeparatorChar), "LH1#*")
                       File.Delete(p)
                   Next
               End Sub)
        For Each kv In saved
            If kv.Value Is Nothing Then File.Delete(kv.Key) Else File.WriteAllBytes(kv.Key, kv.Value)
        Next
    End Sub

    ''' <summary>The form opened afresh from its fMain button, after its first reset.</summary>
    Private Shared Function Open(ByVal mode As String) As Form
        Dim m = Ui.Main()
        Dim f As Form = Nothing
        With LansaZo.My.MyProject.Forms
            Select Case mode
                Case "QUARETRA9B" : .fQUARETRA9B = Nothing : m.but9B.PerformClick() : f = .fQUARETRA9B
                Case "QUARETRA9D" : .fQUARETRA9D = Nothing : m.but9D.PerformClick() : f = .fQUARETRA9D
                Case "QUARETRA9E" : .fQUARETRA9E = Nothing : m.but9E.PerformClick() : f = .fQUARETRA9E
                Case "QUARETRA12" : .fQUARETRA12 = Nothing : m.but12.PerformClick() : f = .fQUARETRA12
            End Select
        End With
        Ui.Pump(Function() CObj(f).klaargeload)
        Return f
    End Function

    Private Shared Function Box(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Shows the tab page the button is on and clicks it.</summary>
    Private Shared Sub Press(ByVal f As Form, ByVal name As String)
        Dim b = CType(Box(f, name), Button)
        Dim p As Control = b.Parent
        While p IsNot Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        End While
        b.PerformClick()
    End Sub

    ''' <summary>
    ''' GRAPHICAL INTERFACE; on the map SETUP WATERBERG / WATERBERG-LEPHALALE-Seleka, READ, pick
    ''' LH1_010 from the list and LOAD.
    ''' </summary>
    Private Shared Sub PickOnTheMap(ByVal f As Form)
        Ui.OnForm(Function(x) TypeOf x Is LansaZo.fMainGUI,
                  Sub(x)
                      Dim g = CType(x, LansaZo.fMainGUI)
                      Ui.Pump(Function() Not g.Timer1.Enabled)
                      g.butSetup.PerformClick()
                      g.cmboDistrict.SelectedIndex = g.cmboDistrict.Items.IndexOf("WATERBERG")
                      g.cmboLM.SelectedIndex = g.cmboLM.Items.IndexOf("WATERBERG-LEPHALALE-Seleka")
                      g.butCloseSetupBox.PerformClick()
                      g.butRedraw.PerformClick()
                      MapTests.PickFromList(g, "LH1_010")
                      g.butDone.PerformClick()
                  End Sub)
        Press(f, "butGUI")
    End Sub

    <Theory>
    <InlineData("QUARETRA9B")>
    <InlineData("QUARETRA9D")>
    <InlineData("QUARETRA9E")>
    <InlineData("QUARETRA12")>
    Public Sub NextPrevAndSaveKeepTheMapsDistrictAndLM(ByVal mode As String)
        Ui.Run(Sub()
                   ' The config as shipped; fMain's district and LM "ALL" as a user has them.
                   File.WriteAllLines(Path.Combine(Application.StartupPath, "resources", "configtmh12.cfg"),
                                      {"Evaluator=None", "Road Width=7.4", "Road Type=Surfaced", "Shoulder Width=1.0", "DM=CAPRICORN", "LM=ALL", "LMs=None", "LINK=Not Selected"})
                   MapData.Write()
                   Dim m = Ui.Main()
                   m.LabelAreaText = "ALL" : m.LabelDM.Text = "ALL" : m.LabelLM.Text = "ALL"
                   m.cbDebug.Checked = False
                   LansaZo.My.MyProject.Forms.fMainGUI = Nothing
                   Dim f = Open(mode)
                   PickOnTheMap(f)
                   Assert.Equal("LH1_010", Box(f, "tLink").Text)
                   Assert.Equal("LEPHALALE", Box(f, "tLM").Text)
                   For Each step1 In {"ButNextLink", "ButPrevLink"}
                       Press(f, step1)
                       Assert.Equal(If(step1 = "ButNextLink", "LH1_020", "LH1_010"), Box(f, "tLink").Text)
                       Assert.Equal("WATERBERG", Box(f, "tDistrict").Text)
                       Assert.Equal("LEPHALALE", Box(f, "tLM").Text)
                   Next
                   ' SAVE of the unanswered form lists what is missing; save it as PART.
                   If mode <> "QUARETRA12" Then Press(f, "buttonsurveystarted")
                   Ui.OnForm(Function(x) TypeOf x Is LansaZo.fErrorNotComplete, Sub(x) CType(x, LansaZo.fErrorNotComplete).butPart.PerformClick())
                   Press(f, If(mode = "QUARETRA12", "ButSave", "butSave"))
                   Dim row = File.ReadAllLines(Path.Combine(Application.StartupPath, "StatusA.txt")).Single(Function(l) l.Contains(",LH1_010,"))
                   Assert.StartsWith("WATERBERG,LEPHALALE,Seleka,LH1_010," & mode & ",", row)
                   Assert.Equal("LEPHALALE", Box(f, "tLM").Text)
               End Sub)
    End Sub
End Class
