' Load handler for the main map form: it flags itself as loaded in fMain, starts Timer1, places
' panels and labels at fixed positions, and then sets up the form from fMain's state.
' fMain.QUARETRA9or12 chooses which controls are visible and which form supplies curLM and curLMs.
' fMain.LabelAreaText, LabelDM and LabelLM decide what cmboDistrict holds. The district and
' municipality checks fill cmboLM0 with villages read from text files under the Shapes folder, one
' item per line. The checks run in sequence, and every match clears cmboDistrict again, so the
' last matching check decides its items.
Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The flag is set before any other step, so code in fMain that reads fMain.fMainGUI_Loaded
        ' sees True even while the rest of this handler is still running.
        fMain.fMainGUI_Loaded = True
        ' A Windows Forms timer raises Tick on the UI thread, so no Tick can be handled until this
        ' Load handler has returned.
        Timer1.Enabled = True

        Dim strDir As String
        strDir = My.Application.Info.DirectoryPath

        ' bZoomin is reset on every load, so the map never starts zoomed in, even if the form was
        ' shown before.
        bZoomin = False

        ' The local bUseGPS is a copy taken at load time. The placeholder label text depends on
        ' it: "GPS not connected" when positions come from GPS, "shp not imported" otherwise,
        ' until other code writes real coordinates.
        bUseGPS = fMain.bUseGPS
        If bUseGPS Then
            labGPSLat.Text = "GPS not connected"
            labGPSLon.Text = "GPS not connected"
        Else
            labGPSLat.Text = "shp not imported"
            labGPSLon.Text = "shp not imported"
        End If


        ' These fixed pixel positions override whatever the designer placed.
        labReadshp.Left = 0
        labReadshp.Top = 320

        Me.boxSetup.Left = 405
        Me.boxSetup.Top = 1
        ' wAddLink and wMarkNA share the same spot at 640,233. Because wMarkNA is brought to the
        ' front last, it covers wAddLink whenever both are visible.
        Me.wAddLink.Left = 640
        Me.wAddLink.Top = 233
        Me.wAddLink.BringToFront()

        Me.wMarkNA.Left = 640
        Me.wMarkNA.Top = 233
        Me.wMarkNA.BringToFront()

        ' Both click labels are stacked at 0,700 and hidden at load, so neither shows until other
        ' code makes it visible.
        LabClickStart.Left = 0
        LabClickStart.Top = 700
        LabClickStart.Visible = False
        labClickEnd.Left = 0
        labClickEnd.Top = 700
        labClickEnd.Visible = False
        ' The five counter labels L1 to L5 all start at "(0)".
        L1.Text = "(0)"
        L2.Text = "(0)"
        L3.Text = "(0)"
        L4.Text = "(0)"
        L5.Text = "(0)"

        ' The QUARETRA9or12 tests are separate Ifs on exact string values, so at most one matches. Any
        ' other value leaves curDistrict, curLM and curLMs as Nothing, and leaves the labels and
        ' controls as the designer set them.
        If fMain.QUARETRA9or12 = "QUARETRA9B" Then
            ' The district comes from fMain.LabelAreaText, and LM and LMs come from the text boxes
            ' on fQUARETRA9B. Each value is also copied into its display label, so curLM and
            ' labLM.Text start out equal.
            curDistrict = fMain.LabelAreaText
            labDistrict.Text = curDistrict
            curLM = fQUARETRA9B.tLM.Text
            labLM.Text = curLM
            curLMs = fQUARETRA9B.tLMs.Text
            labLMs.Text = curLMs


            ' The three QUARETRA9 types share this layout: link and NA tools shown, layer checkboxes
            ' hidden, PictureBox2 as the map.
            butMarkNA.Visible = True
            butNewLink.Visible = True
            cBridges.Visible = False
            cMC.Visible = False
            cLC.Visible = False
            cBridgesLabels.Visible = False
            cMCLabels.Visible = False
            cLCLabels.Visible = False
            PictureBox2.Visible = True
            PictureBox2BMS.Visible = False

        End If

        ' This block is the same as the QUARETRA9B block, except that LM and LMs are read from
        ' fQUARETRA9E's text boxes.
        If fMain.QUARETRA9or12 = "QUARETRA9E" Then
            curDistrict = fMain.LabelAreaText
            labDistrict.Text = curDistrict
            curLM = fQUARETRA9E.tLM.Text
            labLM.Text = curLM
            curLMs = fQUARETRA9E.tLMs.Text
            labLMs.Text = curLMs


            butMarkNA.Visible = True
            butNewLink.Visible = True
            cBridges.Visible = False
            cMC.Visible = False
            cLC.Visible = False
            cBridgesLabels.Visible = False
            cMCLabels.Visible = False
            cLCLabels.Visible = False
            PictureBox2.Visible = True
            PictureBox2BMS.Visible = False

        End If

        ' This block is the same again, with fQUARETRA9D as the source form.
        If fMain.QUARETRA9or12 = "QUARETRA9D" Then
            curDistrict = fMain.LabelAreaText
            labDistrict.Text = curDistrict
            curLM = fQUARETRA9D.tLM.Text
            labLM.Text = curLM
            curLMs = fQUARETRA9D.tLMs.Text
            labLMs.Text = curLMs


            butMarkNA.Visible = True
            butNewLink.Visible = True
            cBridges.Visible = False
            cMC.Visible = False
            cLC.Visible = False
            cBridgesLabels.Visible = False
            cMCLabels.Visible = False
            cLCLabels.Visible = False
            PictureBox2.Visible = True
            PictureBox2BMS.Visible = False

        End If


        ' QUARETRA19 and TMHBP read the selection from the SelectedLM and SelectedLMs properties
        ' instead of text boxes. They hide the link and NA buttons and swap in PictureBox2BMS with
        ' the bridge, MC and LC layer checkboxes.
        If fMain.QUARETRA9or12 = "QUARETRA19" Then
            curDistrict = fMain.LabelAreaText
            labDistrict.Text = curDistrict
            curLM = fQUARETRA19.SelectedLM
            labLM.Text = curLM
            curLMs = fQUARETRA19.SelectedLMs
            labLMs.Text = curLMs

            butMarkNA.Visible = False
            butNewLink.Visible = False
            cBridges.Visible = True
            cMC.Visible = True
            cLC.Visible = True
            cBridgesLabels.Visible = True
            cMCLabels.Visible = True
            cLCLabels.Visible = True

            PictureBox2.Visible = False
            PictureBox2BMS.Visible = True

        End If

        ' TMHBP takes its LM and LMs from fBlock. Apart from that, its control layout matches
        ' QUARETRA19.
        If fMain.QUARETRA9or12 = "TMHBP" Then
            curDistrict = fMain.LabelAreaText
            labDistrict.Text = curDistrict
            curLM = fBlock.SelectedLM
            labLM.Text = curLM
            curLMs = fBlock.SelectedLMs
            labLMs.Text = curLMs

            butMarkNA.Visible = False
            butNewLink.Visible = False
            cBridges.Visible = True
            cMC.Visible = True
            cLC.Visible = True
            cBridgesLabels.Visible = True
            cMCLabels.Visible = True
            cLCLabels.Visible = True

            PictureBox2.Visible = False
            PictureBox2BMS.Visible = True

        End If

        'add districts into cmboDistrict
        If fMain.LabelAreaText = "ALL" Then
            ' The area checks run before the district and municipality checks. For example, an
            ' area of "ALL" gives six districts here, but a later LabelDM of "MOPANI" clears the
            ' list and leaves only MOPANI. For any area value not listed here, the designer's
            ' items stay until a later check matches.
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("EHLANZENI")
            cmboDistrict.Items.Add("CAPRICORN")
            cmboDistrict.Items.Add("MOPANI")
            cmboDistrict.Items.Add("WATERBERG")
            cmboDistrict.Items.Add("SEKHUKHUNE")
            cmboDistrict.Items.Add("VHEMBE")
        End If
        If fMain.LabelAreaText = "CAPRICORN/MOPANI" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("CAPRICORN")
            cmboDistrict.Items.Add("MOPANI")
        End If

        If fMain.LabelAreaText = "VHEMBE" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("VHEMBE")
        End If

        ' The districts with their own check are EHLANZENI, WATERBERG, MOPANI, CAPRICORN,
        ' SEKHUKHUNE and NKANGALA. Each one clears cmboDistrict and adds only itself. Dir returns
        ' an empty string when the file is absent. In that case cmboLM0 is not cleared and no
        ' message is shown, so any items it already holds remain.
        If fMain.LabelDM.Text = "EHLANZENI" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("EHLANZENI")
            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "EHLANZENI-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                ' The Using block closes the file even if reading throws. ReadLine returns Nothing
                ' at end of file, and that ends the loop. Every line, including blank or repeated
                ' ones, becomes a separate item in file order.
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "EHLANZENI-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            End If
        End If

        ' The district checks are separate Ifs on LabelDM.Text, so at most one of them can match
        ' one value.
        If fMain.LabelDM.Text = "WATERBERG" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("WATERBERG")
            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "WATERBERG-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "WATERBERG-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            End If
        End If

        If fMain.LabelDM.Text = "MOPANI" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("MOPANI")
            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "MOPANI-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "MOPANI-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            End If
        End If

        ' CAPRICORN follows the same pattern and reads CAPRICORN-Villages.txt.
        If fMain.LabelDM.Text = "CAPRICORN" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("CAPRICORN")

            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "CAPRICORN-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "CAPRICORN-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            End If
        End If

        If fMain.LabelDM.Text = "SEKHUKHUNE" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("SEKHUKHUNE")
            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "SEKHUKHUNE-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "SEKHUKHUNE-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            End If
        End If

        ' The municipality checks on fMain.LabelLM.Text run after all of the LabelDM checks except
        ' NKANGALA. Each one sets cmboDistrict to VHEMBE, which replaces any district chosen
        ' earlier. Unlike the district checks, a missing village file raises a message box. For
        ' example, with LabelDM "MOPANI" and LabelLM "MAKHADO", cmboDistrict ends as VHEMBE. If
        ' MAKHADO-Villages.txt is missing, cmboLM0 still holds the MOPANI villages.
        If fMain.LabelLM.Text = "MAKHADO" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("VHEMBE")
            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "MAKHADO-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "MAKHADO-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            Else
                ' MsgBox is modal, so the rest of the load waits until the user dismisses it. The
                ' message shows the full path that was looked up.
                MsgBox("File not found: " & vbCrLf & vbCrLf & Application.StartupPath & "\Shapes\" & "MAKHADO-Villages.txt")
            End If
        End If
        ' MUTALE reads MUTALE-Villages.txt, and a missing file shows the same kind of message.
        If fMain.LabelLM.Text = "MUTALE" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("VHEMBE")

            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "MUTALE-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "MUTALE-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            Else
                MsgBox("File not found: " & vbCrLf & vbCrLf & Application.StartupPath & "\Shapes\" & "MUTALE-Villages.txt")
            End If

        End If
        ' MUSINA follows the same pattern with MUSINA-Villages.txt.
        If fMain.LabelLM.Text = "MUSINA" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("VHEMBE")

            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "MUSINA-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "MUSINA-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            Else
                MsgBox("File not found: " & vbCrLf & vbCrLf & Application.StartupPath & "\Shapes\" & "MUSINA-Villages.txt")
            End If

        End If
        ' THULAMELA follows the same pattern with THULAMELA-Villages.txt.
        If fMain.LabelLM.Text = "THULAMELA" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("VHEMBE")

            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "THULAMELA-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "THULAMELA-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            Else
                MsgBox("File not found: " & vbCrLf & vbCrLf & Application.StartupPath & "\Shapes\" & "THULAMELA-Villages.txt")
            End If

        End If



        ' NKANGALA is checked last, so if it matches it overrides any earlier district items. No
        ' area check adds NKANGALA, so this check is the only way it reaches cmboDistrict. As with
        ' the other district checks, a missing village file is skipped without a message.
        If fMain.LabelDM.Text = "NKANGALA" Then
            cmboDistrict.Items.Clear()
            cmboDistrict.Items.Add("NKANGALA")
            'read villages from shp
            If Dir(Application.StartupPath & "\Shapes\" & "NKANGALA-Villages.txt") <> "" Then
                cmboLM0.Items.Clear()
                Using objReader As New System.IO.StreamReader(Application.StartupPath & "\Shapes\" & "NKANGALA-Villages.txt")
                    Dim sLine As String = objReader.ReadLine()
                    Do While Not sLine Is Nothing
                        cmboLM0.Items.Add(sLine)
                        sLine = objReader.ReadLine()
                    Loop
                End Using
            End If

        End If


    End Sub


End Class
