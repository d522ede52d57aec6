#Region "Imports directives"
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Management
Imports System.Data.SqlClient
#End Region
Partial Public Class fMainGUI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every call resets nLinks, ngps, ListXY, ListLinks and ListBMSLinks. berr is set True on an
    ''' early return caused by a missing file or a missing STREET_LIN or LENGTH field. Anything
    ''' already loaded by then stays in the shared arrays.
    ''' </summary>
    Public Sub ReadData(ByVal sshapefile As String, ByRef berr As Boolean)
        #Region "Locals"
        Dim v As New ArcViewShapeFileDLL.ShapeFiles
        Dim percent As Double
        Dim herelinkname As Boolean = False, nherelinkname As Integer = 1
        Dim herelength As Boolean = False, nherelength As Integer = 1
        Dim x As Long, totx As Double
        Dim sData As String
        Dim stemp0 As String, x0 As Long, x1 As Long, x2 As Long, i As Integer, ix As Integer
        Dim bytA As Byte, bytB As Byte, bytC As Integer, totbytes As Integer
        Dim y As Double, z As Double, t As Double
        Dim anum, s1(), s2() As String
        Dim strShapeFile As String, name, sLink As String, sPlace As String
        Dim fname1, f0, f1, f As Double
        Dim xtot As Double, ytot As Double, xm As Double, ym As Double, margin As Double
        #End Region
        berr = False
        fname1 = 28.0#
        f0 = 29.0#
        f1 = -24.0#
        f = -23.0#
        ' The extents start inverted, with minimum latitude f1 and minimum longitude fname1 at
        ' 9999 and the maxima f and f0 at -9999, so the first vertex read sets both bounds of each
        ' axis.
        fname1 = 9999.0#
        f0 = -9999.0#
        f1 = 9999.0#
        f = -9999.0#
        ngps = 0 : nLinks = 0
        ListXY.Items.Clear()
        ListLinks.Items.Clear()
        ListBMSLinks.Items.Clear()
        ' The .bin layout is an Int64 link count, then for each link: a length-prefixed name
        ' string, a length-prefixed village string, one spare byte, an Int32 vertex count and that
        ' many latitude/longitude Double pairs.
        If cUseBin.Checked = True Then
            sData = sshapefile & ".bin"
            If File.Exists(sData) = False Then
                MsgBox("The specified Binary file: " & sData & " is Missing!", MsgBoxStyle.Critical)
                berr = True : Exit Sub
            End If
            ' ngps starts at 1 here and always points at the next free vertex slot, so link x
            ' occupies ngps through ngps + bytC - 1.
            nLinks = 0 : ngps = 1
            ' The place is the third dash-separated part of the path, so the path needs at least
            ' two dashes or s1(2) throws.
            s1 = Split(sshapefile, "-")
            sPlace = s1(2)
            Using reader As BinaryReader = New BinaryReader(File.Open(sData, FileMode.Open))
                nLinks = reader.ReadInt64()
                For x = 1 To nLinks
                    bytA = reader.ReadByte()
                    ' ReadChars takes a character count, so the prefix byte limits names to 255
                    ' characters.
                    strShapeFile = New String(reader.ReadChars(bytA))
                    bytA = reader.ReadByte()
                    sLink = New String(reader.ReadChars(bytA))
                    bytB = reader.ReadByte()
                    bytC = reader.ReadInt32()
                    ' The first space separates the link name from its numeric length, so a name
                    ' containing a space is cut at that space and Val then reads the following
                    ' word.
                    s1 = Split(strShapeFile, " ")
                    x1 = Val(s1(1)) : name = s1(0)
                    ' Example: with ngps = 1 and bytC = 5, Links(x, 0) = 1 and Links(x, 1) = 5,
                    ' and after the vertex loop ngps is 6.
                    Links(x, 0) = ngps
                    Links(x, 1) = ngps + bytC - 1
                    Links(x, 2) = x1
                    Links_Villages(x) = sLink
                    ListLinks.Items.Add(name & vbTab & vbTab & " :" & x)
                    ListBox2.Items.Add(name & vbTab & vbTab & " :" & x)
                    Application.DoEvents()
                    ' When sPlace is already in ListVillages, the text before its first tab
                    ' matches and the ListPlaces search is skipped. Every item must contain a tab,
                    ' or Mid gets length -1 and throws.
                    For xi = 0 To ListVillages.Items.Count - 1
                        i = InStr(ListVillages.Items.Item(xi), vbTab)
                        If Trim(Mid(ListVillages.Items.Item(xi), 1, i - 1)) = Trim(sPlace) Then
                            GoTo L0
                        End If
                    Next
                    ' The place's ListPlaces index is stored in the ListVillages entry. If the
                    ' place is not listed, nothing is added and the same search repeats for every
                    ' link.
                    t = -1
                    For ix = 0 To ListPlaces.Items.Count - 1
                        i = InStr(ListPlaces.Items.Item(ix), vbTab)
                        If Trim(Mid(ListPlaces.Items.Item(ix), 1, i - 1)) = Trim(sPlace) Then
                            t = ix : ListVillages.Items.Add(sPlace & vbTab & vbTab & " :" & t)
                            Exit For
                        End If
                    Next
L0:
                    bytB = 1
                    ' Each pair is read as latitude then longitude, and the bounding box is
                    ' widened as it goes.
                    For x2 = 1 To bytC
                        gps_Link(ngps) = name
                        y = reader.ReadDouble()
                        z = reader.ReadDouble()
                        gps_Lat(ngps) = y
                        gps_Lon(ngps) = z
                        If gps_Lat(ngps) < f1 Then f1 = gps_Lat(ngps)
                        If gps_Lat(ngps) > f Then f = gps_Lat(ngps)
                        If gps_Lon(ngps) < fname1 Then fname1 = gps_Lon(ngps)
                        If gps_Lon(ngps) > f0 Then f0 = gps_Lon(ngps)
                        ngps = ngps + 1
                    Next
                    ' Progress is shown as a percentage every 500 links, e.g. link 1500 of 3000
                    ' shows "(50)".
                    If x Mod 500 = 0 Then
                        percent = (CDbl(x) / CDbl(nLinks)) * 100.0#
                        L5.Text = "(" & CStr(Math.Round(percent)) & ")"
                    End If
                    Application.DoEvents()
                Next
            End Using
        Else
            If File.Exists(sshapefile) = False Then
                MsgBox("The specified shapefile: " & sshapefile & " is Missing!", MsgBoxStyle.Critical)
                berr = True : Exit Sub
            End If
            ' Field matching ignores case and surrounding spaces. If a name occurs twice, the
            ' later field index wins.
            With v
                .OpenShape(sshapefile, 0, 1)
                For i = 1 To .ShapeFields.Count
                    ListBox2.Items.Add(CStr(i) & ":" & .ShapeFields(i).FieldName)
                    If UCase(Trim(.ShapeFields(i).FieldName)) = "STREET_LIN" Then
                        herelinkname = True : nherelinkname = i
                    End If
                    If UCase(Trim(.ShapeFields(i).FieldName)) = "LENGTH" Then
                        herelength = True : nherelength = i
                    End If
                Next
                If herelinkname = False Then
                    MsgBox("The specified shapefile: " & sshapefile & " does not contain STREET_LIN field!", MsgBoxStyle.Critical)
                    berr = True : Exit Sub
                End If
                If herelength = False Then
                    MsgBox("The specified shapefile: " & sshapefile & " does not contain LENGTH field!", MsgBoxStyle.Critical)
                    berr = True : Exit Sub
                End If
                ' Each part of each record is one candidate link. The first vertex of a part
                ' decides whether the link is new, and the remaining vertices follow it into the
                ' arrays.
                For x = 1 To .RecordCount
                    For i = 1 To .Parts.Count
                        For x0 = .Parts.Item(i).Begins To .Parts.Item(i).Ends
                            If x0 = .Parts.Item(i).Begins Then
                                sLink = Trim(.ShapeFields(nherelinkname).Value)
                                If Trim(sLink) = "" Then sLink = "Empty"
                                ' LENGTH is scaled by 1000 and rounded to a whole number on
                                ' assignment to a Long. This value forms the six-digit key suffix,
                                ' e.g. "Main 001234".
                                x1 = .ShapeFields(nherelength).Value * 1000
                                anum = Trim(sLink) & " " & Format(x1, "000000")
                                ' A part whose name plus length key matches an existing link jumps
                                ' to L1, skipping all its vertices. The same road split across
                                ' records is therefore loaded once. The check compares against
                                ' every earlier link, so its cost grows with the square of the
                                ' link count.
                                For xi = 1 To nLinks
                                    If (Trim(gps_Link(Links(xi, 0))) & " " & Format(Links(xi, 2), "000000")) = anum Then
                                        GoTo L1
                                    End If
                                Next
                                nLinks = nLinks + 1
                                ' On this path ngps is incremented before each store, so it holds
                                ' the last used index and the link starts at ngps + 1.
                                Links(nLinks, 0) = ngps + 1
                                Links(nLinks, 1) = ngps + 1 + .Parts.Item(i).Ends - 1
                                Links(nLinks, 2) = x1
                                ListLinks.Items.Add(sLink & vbTab & vbTab & " :" & nLinks)
                            End If
                            ngps = ngps + 1
                            gps_Link(ngps) = Trim(.ShapeFields(nherelinkname).Value)
                            If Trim(gps_Link(ngps)) = "" Then gps_Link(ngps) = "Empty"
                            gps_Lat(ngps) = .Vertices.Item(x0).Y_Cord
                            gps_Lon(ngps) = .Vertices.Item(x0).X_Cord
                            If gps_Lat(ngps) < f1 Then f1 = gps_Lat(ngps)
                            If gps_Lat(ngps) > f Then f = gps_Lat(ngps)
                            If gps_Lon(ngps) < fname1 Then fname1 = gps_Lon(ngps)
                            If gps_Lon(ngps) > f0 Then f0 = gps_Lon(ngps)
                        Next
L1:
                    Next
                    .MoveNext()
                    If x Mod 500 = 0 Then
                        percent = (CDbl(x) / CDbl(.RecordCount)) * 100.0#
                        L5.Text = "(" & CStr(Math.Round(percent)) & ")"
                        Application.DoEvents()
                    End If
                Next
            End With
        End If
        ' The progress label is forced to 100 whichever path ran.
        L5.Text = "(" & CStr(Math.Round(100.0#)) & ")"
        Application.DoEvents()
        ' For QUARETRA19, ListBMSLinks gets each loaded link whose "district,LM,name" key is in
        ' fQUARETRA19's 1-based list, with no repeats.
        If fMain.labQUARETRAType.Text = "QUARETRA19" Then
            ListBMSLinks.Items.Clear()
            Dim curd1, curl1 As String
            For xl = 0 To ListLinks.Items.Count - 1
                curl1 = ListLinks.Items.Item(xl)
                ' The name is the item text before the first colon with tabs and padding removed,
                ' e.g. "Main Rd" & vbTab & vbTab & " :12" gives "Main Rd". A name containing a
                ' colon is cut short.
                s1 = Split(curl1, ":")
                curd1 = Trim(Replace(s1(0), vbTab, ""))
                curl1 = curDistrict & "," & curLM & "," & curd1
                For xb = 1 To fQUARETRA19.nListLinksBMS
                    If fQUARETRA19.sListLinksBMS(xb) = curl1 Then
                        For xa = 0 To ListBMSLinks.Items.Count - 1
                            If ListLinks.Items.Item(xl) = ListBMSLinks.Items.Item(xa) Then GoTo L2
                        Next xa
                        ListBMSLinks.Items.Add(ListLinks.Items.Item(xl))
L2:
                    End If
                Next xb
            Next xl
        End If
        ' The extent becomes a square around the data centre using the larger span. Example:
        ' latitude -24..-23 and longitude 28..30 give a half-width of 1, so latitude -24.5..-22.5
        ' and longitude 28..30. The 5% margins then make these -24.6..-22.4 and 27.9..30.1. With
        ' no vertices, the sentinels give a centre of 0 and a half-width of 9999.
        xtot = Math.Abs(f - f1)
        ytot = Math.Abs(f0 - fname1)
        totx = xtot : If ytot > totx Then totx = ytot
        xm = totx / 2
        ym = (f + f1) / 2
        t = (f0 + fname1) / 2
        f1 = ym - xm : f = ym + xm
        fname1 = t - xm : f0 = t + xm
        margin = (f0 - fname1) * 0.05#
        f0 = f0 + margin
        fname1 = fname1 - margin
        margin = (f - f1) * 0.05#
        f = f + margin : f1 = f1 - margin
        ' Setting nScale to 0 stores the extent as the level-0 entry, with x as longitude and y as
        ' latitude.
        nScale = 0
        If nScale = 0 Then
            maxxgps(0) = f0 : minxgps(0) = fname1
            maxygps(0) = f : minygps(0) = f1
        Else
            nScale = nScale + 1
            maxxgps(nScale) = f0 : minxgps(nScale) = fname1
            maxygps(nScale) = f : minygps(nScale) = f1
        End If
        ' Each kept row adds "field3,field7" to ListStatus. ListStatus is cleared only when this
        ' file exists.
        sStatusFileName = Application.StartupPath & "\StatusA.txt"
        If File.Exists(sStatusFileName) = True Then
            ListStatus.Items.Clear()
            Dim reader As New StreamReader(sStatusFileName)
            Dim nrecs As Long = 0
            ' The first pass only increments nrecs and reads nothing, so lines are read from the
            ' second pass on and the file's first line is still examined.
            While (reader.Peek <> -1)
                nrecs = nrecs + 1
                If nrecs > 1 Then
                    sLink = reader.ReadLine
                    If Trim(sLink) = "" Then
                    Else
                        ' Rows of fewer than 8 comma-separated fields are skipped. Only rows for
                        ' the current district and curLM are kept.
                        s1 = Split(sansSpace(sLink), ",")
                        If UBound(s1) < 7 Then Continue While
                        If Trim(s1(0)) = curDistrict And Trim(s1(1)) = curLM Then ListStatus.Items.Add(s1(3) & "," & s1(7))
                    End If
                End If
            End While
            reader.Close()
        End If

        sStatusFileName = Application.StartupPath & "\StatusNewA.txt"
        If File.Exists(sStatusFileName) = True Then
            ListStatusNew.Items.Clear()
            Dim reader As New StreamReader(sStatusFileName)
            Dim nrecs As Long = 0
            While (reader.Peek <> -1)
                nrecs = nrecs + 1
                If nrecs > 1 Then
                    sLink = reader.ReadLine
                    If Trim(sLink) = "" Then
                    Else
                        ' Rows of fewer than 13 fields are skipped. A matching row becomes a two-vertex
                        ' link from fields 9,10 to 11,12 as latitude, longitude. Val gives 0 for
                        ' non-numeric text. These rows come after the extent is computed, so they
                        ' do not widen the map.
                        s1 = Split(sansSpace(sLink), ",")
                        If UBound(s1) < 12 Then Continue While
                        If Trim(s1(0)) = curDistrict And Trim(s1(1)) = curLM Then
                            ListStatusNew.Items.Add(s1(3) & "," & s1(7) & "," & s1(9) & "," & s1(10) & "," & s1(11) & "," & s1(12))
                            ' Example: fields 9 to 12 of -23.1, 29.4, -23.2, 29.5 add two vertices
                            ' at (-23.1, 29.4) and (-23.2, 29.5). Links(nLinks, 0) and (nLinks, 1)
                            ' point at them, and Links(nLinks, 2) is not assigned.
                            nLinks = nLinks + 1
                            ngps = ngps + 1 : gps_Link(ngps) = s1(3)
                            gps_Lat(ngps) = Val(s1(9)) : gps_Lon(ngps) = Val(s1(10))
                            Links(nLinks, 0) = ngps
                            ngps = ngps + 1 : gps_Link(ngps) = s1(3)
                            gps_Lat(ngps) = Val(s1(11)) : gps_Lon(ngps) = Val(s1(12))
                            Links(nLinks, 1) = ngps
                            ListLinks.Items.Add(s1(3) & vbTab & vbTab & " :" & nLinks)
                        End If
                    End If
                End If
            End While
            reader.Close()
        End If

        If InStr(sshapefile, "VHEMBE") Then
            Dim swr As String = sshapefile
            swr = Replace(swr, "VHEMBE-", "ToDo\", 1, -1, CompareMethod.Binary)
            swr = Replace(swr, "-LINKS", "_ToDo", 1, -1, CompareMethod.Binary)
            swr = Replace(swr, "-", "_", 1, -1, CompareMethod.Binary)
            If File.Exists(swr) = False Then
                berr = True : Exit Sub
            End If
            ListBox3.Items.Clear()
            With v
                .OpenShape(swr, 0, 1)
                ' If no field is named LINK, nherelinkname keeps its earlier value: 1 after the
                ' binary path, or the STREET_LIN index after the shapefile path.
                For i = 1 To .ShapeFields.Count
                    ListBox3.Items.Add(CStr(i) & ":" & .ShapeFields(i).FieldName)
                    If UCase(Trim(.ShapeFields(i).FieldName)) = "LINK" Then
                        herelinkname = True : nherelinkname = i
                    End If
                Next
                For x = 1 To .RecordCount
                    For i = 1 To .Parts.Count
                        For x0 = .Parts.Item(i).Begins To .Parts.Item(i).Ends
                            If x0 = .Parts.Item(i).Begins Then
                                sLink = Trim(.ShapeFields(nherelinkname).Value)
                                If Trim(sLink) = "" Then sLink = "Empty"
                                ListStatus.Items.Add(sLink & ",ToDo")
                            End If
                        Next
                    Next
                    .MoveNext()
                Next
            End With
        End If

    End Sub
    ''' <summary>
    ''' Zoom modes are cleared and button colours restored to butLB's before a form is chosen by
    ''' fMain.QUARETRA9or12.
    ''' </summary>
    Private Sub butDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDone.Click
        bZoomout = False
        butZoomOut.BackColor = butLB.BackColor
        butZoomOut.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        bZoomin = False
        butZoomIn.BackColor = butLB.BackColor : butZoomIn.ForeColor = butLB.ForeColor
        Me.Cursor = Cursors.Default
        ' The label's default text marks that no link has been picked, and the form stays open.
        If LSelectedLink.Text = "No Link Selected" Then
            MsgBox("First select a Link to Load, Otherwise use Cancel to Return without selecting a Link")
            Exit Sub
        Else
            nSelectedLink = nSelectedLink
            LSelectedPlace.Text = LSelectedPlace.Text

            ' Exactly one of the four form names is shown, with bCancel cleared. Any other value
            ' shows no form, but this form still closes.
            If fMain.QUARETRA9or12 = "QUARETRA9B" Then
                fQUARETRA9B.bCancel = False : fQUARETRA9B.Show()
            End If
            If fMain.QUARETRA9or12 = "QUARETRA9D" Then
                fQUARETRA9D.bCancel = False : fQUARETRA9D.Show()
            End If
            If fMain.QUARETRA9or12 = "QUARETRA9E" Then
                fQUARETRA9E.bCancel = False : fQUARETRA9E.Show()
            End If
            If fMain.QUARETRA9or12 = "QUARETRA19" Then
                fQUARETRA19.bCancel = False : fQUARETRA19.Show()
            End If
            ' Under Mono, Hide alone ends ShowDialog but leaves the calling forms disabled.
            If Me.Modal Then Me.DialogResult = DialogResult.OK
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Returns the trimmed text after the last backslash, e.g. "C:\a\ b.shp" gives "b.shp". A
    ''' string with no backslash is returned unchanged and untrimmed.
    ''' </summary>
    Function onlyname(ByVal s As String) As String
        Dim i As Integer
        i = InStrRev(s, "\")
        If i <= 0 Then Return s
        Return Trim(Mid(s, i + 1))
    End Function
    ''' <summary>
    ''' berr is assigned only when TOWN_NAME is missing. Otherwise it keeps the caller's value,
    ''' including when neither the .bin file nor the shapefile exists, in which case nothing is
    ''' loaded.
    ''' </summary>
    Public Sub ReadDataPlaces(ByVal sshapefile As String, ByRef berr As Boolean)
        Dim v As New ArcViewShapeFileDLL.ShapeFiles
        Dim herelinkname As Boolean = False, nherelinkname As Integer = 1
        Dim sLink, stemp As String, stemp0, sData As String, percent As Double
        Dim herelength As Boolean = False, nherelength As Integer = 1
        Dim x As Long
        Dim i As Integer, x0 As Long
        Dim strShapeFile As String
        Dim bytA As Byte, bytB As Byte, bytC As Integer
        Dim totbytes As Integer
        Dim x1 As Long, x2 As Long, y As Double, z As Double
        nPlacesVert = 1 : nPlaces = 0
        ListPlaces.Items.Clear()
        sData = sshapefile & ".bin"
        ' The .bin layout matches ReadData's except that there is no village string. Vertex
        ' numbering starts at nPlacesVert = 1.
        If File.Exists(sData) = True Then
            nLinks = 0
            Using reader As BinaryReader = New BinaryReader(File.Open(sData, FileMode.Open))
                nPlaces = reader.ReadInt64()
                For x = 1 To nPlaces
                    bytA = reader.ReadByte()
                    strShapeFile = New String(reader.ReadChars(bytA))
                    bytB = reader.ReadByte()
                    bytC = reader.ReadInt32()
                    ' The label is split at its last space, so names may contain spaces, e.g.
                    ' "Town A 17" gives "Town A". A label with no space makes Mid's length -1 and
                    ' throws.
                    totbytes = InStrRev(strShapeFile, " ")
                    x1 = Val(Mid(strShapeFile, totbytes + 1))
                    Places(x, 0) = nPlacesVert
                    Places(x, 1) = nPlacesVert + bytC - 1
                    sLink = Mid(strShapeFile, 1, totbytes - 1)
                    ListPlaces.Items.Add(sLink & vbTab & vbTab & " :" & x)
                    bytB = 1
                    For x2 = 1 To bytC
                        Places_Name(nPlacesVert) = sLink
                        y = reader.ReadDouble()
                        z = reader.ReadDouble()
                        Places_Lat(nPlacesVert) = y
                        Places_Lon(nPlacesVert) = z
                        nPlacesVert = nPlacesVert + 1
                    Next
                    If x Mod 500 = 0 Then
                        percent = (CDbl(x) / CDbl(nPlaces)) * 100.0#
                        ' This path reports progress on L5, while the shapefile path and the final
                        ' 100 use L4.
                        L5.Text = "(" & CStr(Math.Round(percent)) & ")"
                    End If
                    Application.DoEvents()
                Next
            End Using
        Else
            ' ListBox2 gets the path, the record count and the numbered field names for
            ' inspection.
            If File.Exists(sshapefile) = True Then
                nLinks = 0
                nPlacesVert = 0
                With v
                    .OpenShape(sshapefile, 0, 1)
                    ListBox2.Items.Add(sshapefile)
                    ListBox2.Items.Add("nrecs=" & CStr(v.RecordCount))
                    For i = 1 To .ShapeFields.Count
                        ListBox2.Items.Add(CStr(i) & ":" & .ShapeFields(i).FieldName)
                        If UCase(Trim(.ShapeFields(i).FieldName)) = "TOWN_NAME" Then
                            herelinkname = True : nherelinkname = i
                        End If
                    Next
                    If herelinkname = False Then
                        MsgBox("The specified shapefile: " & sshapefile & " does not contain TOWN_NAME!", MsgBoxStyle.Critical)
                        berr = True : Exit Sub
                    End If
                    For x = 1 To .RecordCount
                        For i = 1 To .Parts.Count
                            For x0 = .Parts.Item(i).Begins To .Parts.Item(i).Ends
                                ' nPlacesVert starts at 0 here and is incremented before each store,
                                ' so the first vertex goes to index 1, as in the .bin path.
                                nPlacesVert = nPlacesVert + 1
                                If x0 = .Parts.Item(i).Begins Then
                                    nPlaces = nPlaces + 1
                                    Places(nPlaces, 0) = nPlacesVert
                                    ' Each part becomes one place spanning its vertex count.
                                    ' Example: Begins 10, Ends 14 and nPlacesVert 21 give Places =
                                    ' 21..25.
                                    Places(nPlaces, 1) = nPlacesVert + .Parts.Item(i).Ends - .Parts.Item(i).Begins
                                    stemp = .ShapeFields.Item(nherelinkname).Value
                                    If Trim(stemp) = "" Then stemp = "Empty"
                                    ListPlaces.Items.Add(stemp & vbTab & vbTab & " :" & nPlaces)
                                End If
                                Places_Name(nPlacesVert) = .ShapeFields.Item(nherelinkname).Value
                                If Trim(Places_Name(nPlacesVert)) = "" Then Places_Name(nPlacesVert) = "Empty"
                                Places_Lat(nPlacesVert) = .Vertices.Item(x0).Y_Cord
                                Places_Lon(nPlacesVert) = .Vertices.Item(x0).X_Cord
                            Next
                        Next
                        .MoveNext()
                        If x Mod 500 = 0 Then
                            percent = (CDbl(x) / CDbl(.RecordCount)) * 100.0#
                            L4.Text = "(" & CStr(Math.Round(percent)) & ")"
                            Application.DoEvents()
                        End If
                    Next
                End With
            End If
        End If
        L4.Text = "(" & CStr(Math.Round(100.0#)) & ")"
        Application.DoEvents()
    End Sub
End Class
