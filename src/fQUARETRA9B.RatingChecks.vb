' Checks each distress item of the engineering assessment for a consistent pair of degree and
' extent selections, reading button state through checkbuttonstatus on each button's image. Every
' method applies the same rules to one item. If the item's degree-0 button is selected, none of
' its extent buttons 1–5 may be selected. Otherwise at least one degree button 1–5 and at least
' one extent button 1–5 must be selected. Each broken rule adds a path-style message to
' fErrorNotComplete.ListBox1 and sets the shared ietsfalse flag, and neither is ever cleared here,
' so a caller must reset both before a pass and read them afterwards.
Imports System.Runtime.InteropServices.Marshal
Imports System.Math
Imports System.Data.OleDb
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports Microsoft.Win32.Registry
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the surfacing patching item from degree buttons butspd0–butspd5 and extent buttons
    ''' butspe1–butspe5. It returns nothing: its only result is the messages it adds and the
    ''' ietsfalse flag it raises. It can add two messages in one call, when both the degree and the
    ''' extent are missing.
    ''' </summary>
    Public Sub F3aCHECK()
        ' G2 is only read in the degree-0 branch, where it is set to True again before the extent
        ' buttons are tested, so this starting value has no effect on the outcome.
        Dim G2 As Boolean = True
        ' The degree-0 branch and the degree 1–5 branch exclude each other. A selected degree 0
        ' therefore skips both "Not Selected" checks, so degree 0 with every extent off produces
        ' no message at all.
        If checkbuttonstatus(butspd0.Image) Then
            G2 = True
            ' Each extent button is tested on its own with no early exit. The message is added
            ' once after all five tests, so two selected extents still give exactly one entry.
            If checkbuttonstatus(butspe1.Image) Then G2 = False
            If checkbuttonstatus(butspe2.Image) Then G2 = False
            If checkbuttonstatus(butspe3.Image) Then G2 = False
            If checkbuttonstatus(butspe4.Image) Then G2 = False
            If checkbuttonstatus(butspe5.Image) Then G2 = False
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Surfacing Patching Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ' ietsfalse is only ever set to True, never back to False, so a failure from an
                ' earlier pass stays visible until the caller clears it.
                ietsfalse = True
            End If
        Else
            ' This branch is reached whenever degree 0 is not selected, including when nothing in
            ' the degree group is selected, and then one of degrees 1–5 is required.
            Dim G1 As Boolean = False
            If checkbuttonstatus(butspd1.Image) Then G1 = True
            If checkbuttonstatus(butspd2.Image) Then G1 = True
            If checkbuttonstatus(butspd3.Image) Then G1 = True
            If checkbuttonstatus(butspd4.Image) Then G1 = True
            If checkbuttonstatus(butspd5.Image) Then G1 = True
            ' Example: degree 3 selected gives G1 = True and no message. No degree button selected
            ' leaves G1 = False and adds the message below.
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Surfacing Patching Failure Degree -> Not Selected")
                ietsfalse = True
            End If
            ' The extent check runs whatever the degree check found, so an item left untouched
            ' produces two entries: degree not selected, then extent not selected.
            Dim G3 As Boolean = False
            If checkbuttonstatus(butspe1.Image) Then G3 = True
            If checkbuttonstatus(butspe2.Image) Then G3 = True
            If checkbuttonstatus(butspe3.Image) Then G3 = True
            If checkbuttonstatus(butspe4.Image) Then G3 = True
            If checkbuttonstatus(butspe5.Image) Then G3 = True
            ' These checks only require at least one selected button per group. How many buttons
            ' are selected, and which ones, is not examined.
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Surfacing Patching Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rules as F3aCHECK to the structure cracks item, using butscd0–butscd5 and
    ''' butsce1–butsce5. Example: degree 0 with extent 2 gives the "extent must be empty" message.
    ''' Degree 4 with no extent gives only the "Structure Cracks Extent -&gt; Not Selected" message.
    ''' </summary>
    Public Sub F4CHECK()
        Dim G2 As Boolean = True
        ' No extent-0 button is referenced, so an empty extent here means that none of
        ' butsce1–butsce5 is selected.
        If checkbuttonstatus(butscd0.Image) Then
            G2 = True
            If checkbuttonstatus(butsce1.Image) Then G2 = False
            If checkbuttonstatus(butsce2.Image) Then G2 = False
            If checkbuttonstatus(butsce3.Image) Then G2 = False
            If checkbuttonstatus(butsce4.Image) Then G2 = False
            If checkbuttonstatus(butsce5.Image) Then G2 = False
            ' The message is added once, after all five extent buttons have been tested, however
            ' many of them are selected.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Structure Cracks Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Degree 0 is not selected, so the item needs a real degree. Any one of
            ' butscd1–butscd5 satisfies the check.
            Dim G1 As Boolean = False
            If checkbuttonstatus(butscd1.Image) Then G1 = True
            If checkbuttonstatus(butscd2.Image) Then G1 = True
            If checkbuttonstatus(butscd3.Image) Then G1 = True
            If checkbuttonstatus(butscd4.Image) Then G1 = True
            If checkbuttonstatus(butscd5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Structure Cracks Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Extent is checked independently of the degree result, so degree 2 with extent 5
            ' passes, and degree 2 with no extent fails here only.
            Dim G3 As Boolean = False
            If checkbuttonstatus(butsce1.Image) Then G3 = True
            If checkbuttonstatus(butsce2.Image) Then G3 = True
            If checkbuttonstatus(butsce3.Image) Then G3 = True
            If checkbuttonstatus(butsce4.Image) Then G3 = True
            If checkbuttonstatus(butsce5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Structure Cracks Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the aggregate loss item with butsald0–butsald5 for degree and butsale1–butsale5
    ''' for extent, following the same two-branch rule as the other checks in this class.
    ''' </summary>
    Public Sub F5CHECK()
        Dim G2 As Boolean = True
        ' When degree 0 is selected, the degree 1–5 buttons are never inspected. A selection of
        ' degree 0 together with degree 3 is not reported by this method.
        If checkbuttonstatus(butsald0.Image) Then
            G2 = True
            If checkbuttonstatus(butsale1.Image) Then G2 = False
            If checkbuttonstatus(butsale2.Image) Then G2 = False
            If checkbuttonstatus(butsale3.Image) Then G2 = False
            If checkbuttonstatus(butsale4.Image) Then G2 = False
            If checkbuttonstatus(butsale5.Image) Then G2 = False
            ' Example: degree 0 plus extents 1 and 4 sets G2 to False twice, but still adds
            ' exactly one message and sets ietsfalse.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Aggregate Loss Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' G1 becomes True as soon as any one of the five degree buttons is selected. The later
            ' tests can only set it to True again, never back to False.
            Dim G1 As Boolean = False
            If checkbuttonstatus(butsald1.Image) Then G1 = True
            If checkbuttonstatus(butsald2.Image) Then G1 = True
            If checkbuttonstatus(butsald3.Image) Then G1 = True
            If checkbuttonstatus(butsald4.Image) Then G1 = True
            If checkbuttonstatus(butsald5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Aggregate Loss Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Example: degree 5 and extent 1 gives G1 = True and G3 = True, so this item adds
            ' nothing to the list.
            Dim G3 As Boolean = False
            If checkbuttonstatus(butsale1.Image) Then G3 = True
            If checkbuttonstatus(butsale2.Image) Then G3 = True
            If checkbuttonstatus(butsale3.Image) Then G3 = True
            If checkbuttonstatus(butsale4.Image) Then G3 = True
            If checkbuttonstatus(butsale5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Aggregate Loss Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the binder condition item, reading butsbcd0–butsbcd5 as degree and
    ''' butsbce1–butsbce5 as extent. Each broken rule appends its own line to
    ''' fErrorNotComplete.ListBox1, so the list shows every problem found rather than stopping at
    ''' the first.
    ''' </summary>
    Public Sub F6CHECK()
        Dim G2 As Boolean = True
        ' The branch is chosen by degree 0 alone, whatever the state of the other degree buttons.
        If checkbuttonstatus(butsbcd0.Image) Then
            G2 = True
            If checkbuttonstatus(butsbce1.Image) Then G2 = False
            If checkbuttonstatus(butsbce2.Image) Then G2 = False
            If checkbuttonstatus(butsbce3.Image) Then G2 = False
            If checkbuttonstatus(butsbce4.Image) Then G2 = False
            If checkbuttonstatus(butsbce5.Image) Then G2 = False
            ' G2 is False only if at least one of the five extent buttons tested above is
            ' selected.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Binder Condition Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' G1 is local to this branch, so its value never carries over between calls or between
            ' items.
            Dim G1 As Boolean = False
            If checkbuttonstatus(butsbcd1.Image) Then G1 = True
            If checkbuttonstatus(butsbcd2.Image) Then G1 = True
            If checkbuttonstatus(butsbcd3.Image) Then G1 = True
            If checkbuttonstatus(butsbcd4.Image) Then G1 = True
            If checkbuttonstatus(butsbcd5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Binder Condition Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Example: no degree and extent 3 gives G1 = False and G3 = True, so only the degree
            ' message is added.
            Dim G3 As Boolean = False
            If checkbuttonstatus(butsbce1.Image) Then G3 = True
            If checkbuttonstatus(butsbce2.Image) Then G3 = True
            If checkbuttonstatus(butsbce3.Image) Then G3 = True
            If checkbuttonstatus(butsbce4.Image) Then G3 = True
            If checkbuttonstatus(butsbce5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Binder Condition Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the bleeding/flushing item with butsbfd0–butsbfd5 for degree and butsbfe1–butsbfe5
    ''' for extent. The method reads only the button images and never changes them, so running it
    ''' again on an unchanged form adds the same messages again.
    ''' </summary>
    Public Sub F7CHECK()
        Dim G2 As Boolean = True
        ' Degree 0 alone decides which rule applies: an empty extent after degree 0, or a required
        ' degree and extent otherwise.
        If checkbuttonstatus(butsbfd0.Image) Then
            G2 = True
            If checkbuttonstatus(butsbfe1.Image) Then G2 = False
            If checkbuttonstatus(butsbfe2.Image) Then G2 = False
            If checkbuttonstatus(butsbfe3.Image) Then G2 = False
            If checkbuttonstatus(butsbfe4.Image) Then G2 = False
            If checkbuttonstatus(butsbfe5.Image) Then G2 = False
            ' This is the only failure the degree-0 branch can report. A correct degree-0 entry
            ' with no extent adds nothing.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Bleeding/Flushing Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Example: degree 1 with no extent gives one entry, "Bleeding/Flushing Extent -> Not
            ' Selected", and ietsfalse becomes True.
            Dim G1 As Boolean = False
            If checkbuttonstatus(butsbfd1.Image) Then G1 = True
            If checkbuttonstatus(butsbfd2.Image) Then G1 = True
            If checkbuttonstatus(butsbfd3.Image) Then G1 = True
            If checkbuttonstatus(butsbfd4.Image) Then G1 = True
            If checkbuttonstatus(butsbfd5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Bleeding/Flushing Degree -> Not Selected")
                ietsfalse = True
            End If
            ' The same five extent buttons tested in the degree-0 branch are tested here with the
            ' opposite requirement: at least one must be selected.
            Dim G3 As Boolean = False
            If checkbuttonstatus(butsbfe1.Image) Then G3 = True
            If checkbuttonstatus(butsbfe2.Image) Then G3 = True
            If checkbuttonstatus(butsbfe3.Image) Then G3 = True
            If checkbuttonstatus(butsbfe4.Image) Then G3 = True
            If checkbuttonstatus(butsbfe5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Bleeding/Flushing Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the deformation/shoving item from butsdsd0–butsdsd5 and butsdse1–butsdse5, with
    ''' the same two-branch rule and the same shared outputs as the other checks in this class.
    ''' </summary>
    Public Sub F7aCHECK()
        Dim G2 As Boolean = True
        ' A degree-0 selection exempts the item from needing any extent, and also forbids one.
        If checkbuttonstatus(butsdsd0.Image) Then
            G2 = True
            If checkbuttonstatus(butsdse1.Image) Then G2 = False
            If checkbuttonstatus(butsdse2.Image) Then G2 = False
            If checkbuttonstatus(butsdse3.Image) Then G2 = False
            If checkbuttonstatus(butsdse4.Image) Then G2 = False
            If checkbuttonstatus(butsdse5.Image) Then G2 = False
            ' Example: degree 0 and extent 5 gives this message once, and ietsfalse is set even if
            ' earlier items already set it.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Deformation/Shoving Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Both "Not Selected" checks below run in sequence, so the degree message always
            ' appears in the list before the extent message for this item.
            Dim G1 As Boolean = False
            If checkbuttonstatus(butsdsd1.Image) Then G1 = True
            If checkbuttonstatus(butsdsd2.Image) Then G1 = True
            If checkbuttonstatus(butsdsd3.Image) Then G1 = True
            If checkbuttonstatus(butsdsd4.Image) Then G1 = True
            If checkbuttonstatus(butsdsd5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Deformation/Shoving Degree -> Not Selected")
                ietsfalse = True
            End If
            ' G3 starts as False, so an extent group with no selection fails this check.
            Dim G3 As Boolean = False
            If checkbuttonstatus(butsdse1.Image) Then G3 = True
            If checkbuttonstatus(butsdse2.Image) Then G3 = True
            If checkbuttonstatus(butsdse3.Image) Then G3 = True
            If checkbuttonstatus(butsdse4.Image) Then G3 = True
            If checkbuttonstatus(butsdse5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Deformation/Shoving Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the block cracks item in the structural group, reading degree from bcbsd0–bcbsd5
    ''' and extent from bcbse1–bcbse5. Only the group name in its messages differs from the
    ''' surfacing checks.
    ''' </summary>
    Public Sub F8CHECK()
        Dim G2 As Boolean = True
        ' When bcbsd0 is selected, only the bcbse extent buttons are inspected, and the degree 1–5
        ' buttons are skipped.
        If checkbuttonstatus(bcbsd0.Image) Then
            G2 = True
            If checkbuttonstatus(bcbse1.Image) Then G2 = False
            If checkbuttonstatus(bcbse2.Image) Then G2 = False
            If checkbuttonstatus(bcbse3.Image) Then G2 = False
            If checkbuttonstatus(bcbse4.Image) Then G2 = False
            If checkbuttonstatus(bcbse5.Image) Then G2 = False
            ' A single selected extent among bcbse1–bcbse5 is enough to trigger this message.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Block Cracks Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Example: bcbsd2 selected gives G1 = True. With bcbse1 also selected, no message is
            ' added for this item.
            Dim G1 As Boolean = False
            If checkbuttonstatus(bcbsd1.Image) Then G1 = True
            If checkbuttonstatus(bcbsd2.Image) Then G1 = True
            If checkbuttonstatus(bcbsd3.Image) Then G1 = True
            If checkbuttonstatus(bcbsd4.Image) Then G1 = True
            If checkbuttonstatus(bcbsd5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Block Cracks Degree -> Not Selected")
                ietsfalse = True
            End If
            ' The extent requirement applies in full whenever degree 0 is not selected, even when
            ' the degree check above has already failed.
            Dim G3 As Boolean = False
            If checkbuttonstatus(bcbse1.Image) Then G3 = True
            If checkbuttonstatus(bcbse2.Image) Then G3 = True
            If checkbuttonstatus(bcbse3.Image) Then G3 = True
            If checkbuttonstatus(bcbse4.Image) Then G3 = True
            If checkbuttonstatus(bcbse5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Block Cracks Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the longitudinal cracks item with bcld0–bcld5 for degree and bcle1–bcle5 for
    ''' extent, using the same shared error list and flag as the other checks in this class.
    ''' </summary>
    Public Sub F9CHECK()
        Dim G2 As Boolean = True
        ' The degree-0 test alone selects which of the two rule sets applies to this item.
        If checkbuttonstatus(bcld0.Image) Then
            G2 = True
            If checkbuttonstatus(bcle1.Image) Then G2 = False
            If checkbuttonstatus(bcle2.Image) Then G2 = False
            If checkbuttonstatus(bcle3.Image) Then G2 = False
            If checkbuttonstatus(bcle4.Image) Then G2 = False
            If checkbuttonstatus(bcle5.Image) Then G2 = False
            ' Example: degree 0 and extent 2 gives one entry ending in "extent must be empty
            ' also".
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Longitudal Cracks Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Reaching this branch means bcld0 is not selected, so one of bcld1–bcld5 must be.
            Dim G1 As Boolean = False
            If checkbuttonstatus(bcld1.Image) Then G1 = True
            If checkbuttonstatus(bcld2.Image) Then G1 = True
            If checkbuttonstatus(bcld3.Image) Then G1 = True
            If checkbuttonstatus(bcld4.Image) Then G1 = True
            If checkbuttonstatus(bcld5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Longitudal Cracks Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Example: no button selected in either group gives two entries, degree first and then
            ' extent.
            Dim G3 As Boolean = False
            If checkbuttonstatus(bcle1.Image) Then G3 = True
            If checkbuttonstatus(bcle2.Image) Then G3 = True
            If checkbuttonstatus(bcle3.Image) Then G3 = True
            If checkbuttonstatus(bcle4.Image) Then G3 = True
            If checkbuttonstatus(bcle5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Longitudal Cracks Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the transverse cracks item from bf10d0–bf10d5 and bf10e1–bf10e5. Like every check
    ''' in this class, it adds to the list and never removes earlier entries.
    ''' </summary>
    Public Sub F10CHECK()
        Dim G2 As Boolean = True
        ' Degree 0 selected means the item is recorded as absent, so any extent selection
        ' conflicts with it.
        If checkbuttonstatus(bf10d0.Image) Then
            G2 = True
            If checkbuttonstatus(bf10e1.Image) Then G2 = False
            If checkbuttonstatus(bf10e2.Image) Then G2 = False
            If checkbuttonstatus(bf10e3.Image) Then G2 = False
            If checkbuttonstatus(bf10e4.Image) Then G2 = False
            If checkbuttonstatus(bf10e5.Image) Then G2 = False
            ' G2 stays True only if none of bf10e1–bf10e5 is selected, and then nothing is added.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Transverse Cracks Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Example: bf10d4 selected gives G1 = True and no degree message.
            Dim G1 As Boolean = False
            If checkbuttonstatus(bf10d1.Image) Then G1 = True
            If checkbuttonstatus(bf10d2.Image) Then G1 = True
            If checkbuttonstatus(bf10d3.Image) Then G1 = True
            If checkbuttonstatus(bf10d4.Image) Then G1 = True
            If checkbuttonstatus(bf10d5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Transverse Cracks Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Example: bf10d4 with no extent selected gives G3 = False and only the extent
            ' message.
            Dim G3 As Boolean = False
            If checkbuttonstatus(bf10e1.Image) Then G3 = True
            If checkbuttonstatus(bf10e2.Image) Then G3 = True
            If checkbuttonstatus(bf10e3.Image) Then G3 = True
            If checkbuttonstatus(bf10e4.Image) Then G3 = True
            If checkbuttonstatus(bf10e5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Transverse Cracks Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the crocodile cracks item using degree buttons bf11d0–bf11d5 and extent buttons
    ''' bf11e1–bf11e5, with the same two branches as the other checks in this class.
    ''' </summary>
    Public Sub F11CHECK()
        Dim G2 As Boolean = True
        ' A selected degree 0 skips the check that some degree 1–5 is selected.
        If checkbuttonstatus(bf11d0.Image) Then
            G2 = True
            If checkbuttonstatus(bf11e1.Image) Then G2 = False
            If checkbuttonstatus(bf11e2.Image) Then G2 = False
            If checkbuttonstatus(bf11e3.Image) Then G2 = False
            If checkbuttonstatus(bf11e4.Image) Then G2 = False
            If checkbuttonstatus(bf11e5.Image) Then G2 = False
            ' Example: degree 0 and extents 1, 2 and 3 still add a single message for this item.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Crocodile Cracks Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' One selected degree among bf11d1–bf11d5 satisfies this check, and a second selection
            ' changes nothing.
            Dim G1 As Boolean = False
            If checkbuttonstatus(bf11d1.Image) Then G1 = True
            If checkbuttonstatus(bf11d2.Image) Then G1 = True
            If checkbuttonstatus(bf11d3.Image) Then G1 = True
            If checkbuttonstatus(bf11d4.Image) Then G1 = True
            If checkbuttonstatus(bf11d5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Crocodile Cracks Degree -> Not Selected")
                ietsfalse = True
            End If
            ' The extent buttons are tested whatever the degree outcome, so both failures can be
            ' reported in the same call.
            Dim G3 As Boolean = False
            If checkbuttonstatus(bf11e1.Image) Then G3 = True
            If checkbuttonstatus(bf11e2.Image) Then G3 = True
            If checkbuttonstatus(bf11e3.Image) Then G3 = True
            If checkbuttonstatus(bf11e4.Image) Then G3 = True
            If checkbuttonstatus(bf11e5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Crocodile Cracks Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the pumping item from bf12d0–bf12d5 and bf12e1–bf12e5. Its findings reach the
    ''' caller only through fErrorNotComplete.ListBox1 and ietsfalse.
    ''' </summary>
    Public Sub F12CHECK()
        Dim G2 As Boolean = True
        ' Degree 0 switches the rule from "extent required" to "extent forbidden".
        If checkbuttonstatus(bf12d0.Image) Then
            G2 = True
            If checkbuttonstatus(bf12e1.Image) Then G2 = False
            If checkbuttonstatus(bf12e2.Image) Then G2 = False
            If checkbuttonstatus(bf12e3.Image) Then G2 = False
            If checkbuttonstatus(bf12e4.Image) Then G2 = False
            If checkbuttonstatus(bf12e5.Image) Then G2 = False
            ' Example: degree 0 and extent 4 gives G2 = False, so the message is added and
            ' ietsfalse is set.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Pumping Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' This branch is taken when bf12d0 is not selected, including when no degree button is
            ' selected at all.
            Dim G1 As Boolean = False
            If checkbuttonstatus(bf12d1.Image) Then G1 = True
            If checkbuttonstatus(bf12d2.Image) Then G1 = True
            If checkbuttonstatus(bf12d3.Image) Then G1 = True
            If checkbuttonstatus(bf12d4.Image) Then G1 = True
            If checkbuttonstatus(bf12d5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Pumping Degree -> Not Selected")
                ietsfalse = True
            End If
            ' Example: degree 3 and extent 3 both pass, so no entry is added for the pumping item.
            Dim G3 As Boolean = False
            If checkbuttonstatus(bf12e1.Image) Then G3 = True
            If checkbuttonstatus(bf12e2.Image) Then G3 = True
            If checkbuttonstatus(bf12e3.Image) Then G3 = True
            If checkbuttonstatus(bf12e4.Image) Then G3 = True
            If checkbuttonstatus(bf12e5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Pumping Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the rutting item from bf13d0–bf13d5 and bf13e1–bf13e5, applying the same degree
    ''' and extent rules as every other check in this class.
    ''' </summary>
    Public Sub F13CHECK()
        Dim G2 As Boolean = True
        ' If bf13d0 is selected, only the five extent buttons are examined.
        If checkbuttonstatus(bf13d0.Image) Then
            G2 = True
            If checkbuttonstatus(bf13e1.Image) Then G2 = False
            If checkbuttonstatus(bf13e2.Image) Then G2 = False
            If checkbuttonstatus(bf13e3.Image) Then G2 = False
            If checkbuttonstatus(bf13e4.Image) Then G2 = False
            If checkbuttonstatus(bf13e5.Image) Then G2 = False
            ' Example: degree 0 with extent 1 adds this message once and sets ietsfalse.
            If G2 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Rutting Degree->  Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Example: no degree and no extent selected adds "Rutting Degree -> Not Selected" and
            ' then the extent message below.
            Dim G1 As Boolean = False
            If checkbuttonstatus(bf13d1.Image) Then G1 = True
            If checkbuttonstatus(bf13d2.Image) Then G1 = True
            If checkbuttonstatus(bf13d3.Image) Then G1 = True
            If checkbuttonstatus(bf13d4.Image) Then G1 = True
            If checkbuttonstatus(bf13d5.Image) Then G1 = True
            If G1 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Rutting Degree -> Not Selected")
                ietsfalse = True
            End If
            ' A single selected extent among bf13e1–bf13e5 is enough to pass this check.
            Dim G3 As Boolean = False
            If checkbuttonstatus(bf13e1.Image) Then G3 = True
            If checkbuttonstatus(bf13e2.Image) Then G3 = True
            If checkbuttonstatus(bf13e3.Image) Then G3 = True
            If checkbuttonstatus(bf13e4.Image) Then G3 = True
            If checkbuttonstatus(bf13e5.Image) Then G3 = True
            If G3 = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Structural -> Rutting Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
End Class
