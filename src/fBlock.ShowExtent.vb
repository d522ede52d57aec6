' Handles selection feedback for groups of rating buttons on the fBlock form. Each method lights
' one button of a group, stores the chosen value in a form field and, for most groups, reruns
' Calculate_VCI. ShowButtonExtent serves the numbered functions 3 to 17: it records the extent in
' dbuttonExtent, swaps five degree bitmaps read from the dynamicloc folder, and runs Calculate_VCI
' and writematrix both before and after the swap. The sitaan methods instead switch between ON and
' OFF images held in fields, set their own flag such as f18gekies, and store the code in a field
' such as ridingquality. The three attention methods share one set of A, B and C images, clear
' attentionnone and do not recalculate.
Imports System
Imports System.IO.Ports
Imports System.Math
Imports ESRI
Imports System.Management
Imports Microsoft.Win32
Partial Public Class fBlock
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Records nbutton as the extent chosen for function nfunction and redraws that function's five
    ''' extent buttons so that only the chosen one shows its selected bitmap. Only nfunction values
    ''' 3 to 17 have a button group here; any other value still updates dbuttonExtent and runs both
    ''' recalculations, but changes no image. Example: ShowButtonExtent(5, 2) stores 2 in
    ''' dbuttonExtent(5) and zeroes dbutton(5, 0). It gives butsale1, butsale3, butsale4 and
    ''' butsale5 their degree_n_0.bmp image and gives butsale2 degree_2_1.bmp.
    ''' </summary>
    Sub ShowButtonExtent(ByVal nfunction As Integer, ByVal nbutton As Integer)
        ' Stored before anything else so the first Calculate_VCI call below already uses the new
        ' extent.
        dbuttonExtent(nfunction) = nbutton
        ' This first pass runs while dbutton(nfunction, 0) still holds its old value; the matching
        ' If block clears it afterwards, and the pass at the end repeats the work with the cleared
        ' value.
        Calculate_VCI()
        writematrix()

        ' Each If block has the same shape: zero dbutton(nfunction, 0), load all five _0 bitmaps,
        ' then overwrite the one whose number equals nbutton with its _1 bitmap. The blocks are
        ' separate Ifs rather than ElseIf, but at most one can match because each compares
        ' nfunction with a different constant.
        If nfunction = 3 Then
            ' Column 0 of dbutton is zeroed only when nfunction has a button group here, so it is
            ' left alone for any other value.
            dbutton(nfunction, 0) = 0
            ' Every bitmap is read from disk through Image.FromFile, with the file name appended
            ' directly to dynamicloc. So dynamicloc must end with a path separator and every
            ' degree file must exist there; otherwise FromFile throws and the rest of the method,
            ' including the final recalculation, is skipped. Images loaded this way keep their
            ' file open while they are in use.
            butsfe1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butsfe2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butsfe3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butsfe4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butsfe5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            ' Resetting all five first and then setting one keeps the group showing a single
            ' selection. An nbutton outside 1 to 5 leaves all five unselected, while dbuttonExtent
            ' still holds that value.
            If nbutton = 1 Then butsfe1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsfe2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsfe3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsfe4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsfe5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Function 4 repeats the steps on the butsce buttons.
        If nfunction = 4 Then
            dbutton(nfunction, 0) = 0
            butsce1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butsce2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butsce3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butsce4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butsce5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsce1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsce2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsce3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsce4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsce5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Functions 5, 6 and 7 use the butsale, butsbce and butsbfe groups in the same way.
        If nfunction = 5 Then
            dbutton(nfunction, 0) = 0
            butsale1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butsale2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butsale3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butsale4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butsale5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsale1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsale2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsale3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsale4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsale5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 6 Then
            dbutton(nfunction, 0) = 0
            butsbce1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butsbce2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butsbce3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butsbce4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butsbce5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsbce1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsbce2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsbce3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsbce4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsbce5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 7 Then
            dbutton(nfunction, 0) = 0
            butsbfe1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            butsbfe2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            butsbfe3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            butsbfe4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            butsbfe5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsbfe1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsbfe2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsbfe3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsbfe4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsbfe5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Functions 8 and 9 use the bcbse and bcle groups.
        If nfunction = 8 Then
            dbutton(nfunction, 0) = 0
            bcbse1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bcbse2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bcbse3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bcbse4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bcbse5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bcbse1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bcbse2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bcbse3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bcbse4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bcbse5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If


        If nfunction = 9 Then
            dbutton(nfunction, 0) = 0
            bcle1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bcle2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bcle3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bcle4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bcle5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bcle1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bcle2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bcle3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bcle4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bcle5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' From function 10 onward the controls follow a bfNNe pattern in which NN equals
        ' nfunction, for example bf12e3 for function 12, button 3.
        If nfunction = 10 Then
            dbutton(nfunction, 0) = 0
            bf10e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf10e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf10e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf10e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf10e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf10e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf10e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf10e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf10e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf10e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 11 Then
            dbutton(nfunction, 0) = 0
            bf11e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf11e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf11e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf11e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf11e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf11e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf11e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf11e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf11e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf11e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If


        If nfunction = 12 Then
            dbutton(nfunction, 0) = 0
            bf12e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf12e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf12e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf12e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf12e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf12e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf12e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf12e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf12e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf12e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If


        If nfunction = 13 Then
            dbutton(nfunction, 0) = 0
            bf13e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf13e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf13e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf13e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf13e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf13e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf13e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf13e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf13e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf13e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 14 Then
            dbutton(nfunction, 0) = 0
            bf14e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf14e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf14e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf14e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf14e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf14e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf14e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf14e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf14e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf14e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 15 Then
            dbutton(nfunction, 0) = 0
            bf15e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf15e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf15e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf15e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf15e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf15e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf15e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf15e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf15e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf15e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 16 Then
            dbutton(nfunction, 0) = 0
            bf16e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf16e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf16e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf16e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf16e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf16e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf16e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf16e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf16e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf16e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        If nfunction = 17 Then
            dbutton(nfunction, 0) = 0
            bf17e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_0.bmp")
            bf17e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_0.bmp")
            bf17e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_0.bmp")
            bf17e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_0.bmp")
            bf17e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf17e1.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf17e2.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf17e3.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf17e4.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf17e5.Image = System.Drawing.Image.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Runs again after the image block so the recalculation and the written matrix reflect the
        ' zeroed dbutton(nfunction, 0); if a file load above throws, this pass does not happen.
        Calculate_VCI()
        writematrix()
    End Sub


    ''' <summary>
    ''' Selects one of nine buttons from a rating string given in half steps from "1" to "5".
    ''' Matching is by exact string, so "2.5" lights f18goodfair, but "2.50" or "2,5" light nothing.
    ''' Such values are still stored in ridingquality, and f18gekies is still set.
    ''' </summary>
    Public Sub sitaanf18(ByVal i As String)
        ' All nine are first set to their OFF bitmaps so that a previous selection is cleared
        ' before the new one is turned on; these bitmaps come from fields rather than being read
        ' from disk here.
        f18vgood.Image = bf18vgoodOFF
        f18vgoodgood.Image = bf18vgoodgoodOFF
        f18good.Image = bf18goodOFF
        f18goodfair.Image = bf18goodfairOFF
        f18fair.Image = bf18fairOFF
        f18fairpoor.Image = bf18fairpoorOFF
        f18poor.Image = bf18poorOFF
        f18poorvpoor.Image = bf18poorvpoorOFF
        f18vpoor.Image = bf18vpoorOFF
        ' Each If tests a different string, so at most one button shows its ON bitmap after the
        ' call.
        If i = "1" Then f18vgood.Image = bf18vgoodON
        If i = "1.5" Then f18vgoodgood.Image = bf18vgoodgoodON
        If i = "2" Then f18good.Image = bf18goodON
        If i = "2.5" Then f18goodfair.Image = bf18goodfairON
        If i = "3" Then f18fair.Image = bf18fairON
        If i = "3.5" Then f18fairpoor.Image = bf18fairpoorON
        If i = "4" Then f18poor.Image = bf18poorON
        If i = "4.5" Then f18poorvpoor.Image = bf18poorvpoorON
        If i = "5" Then f18vpoor.Image = bf18vpoorON
        ' The flag and ridingquality are both set before Calculate_VCI so that the calculation
        ' sees the new rating.
        f18gekies = True
        ridingquality = i
        Calculate_VCI()
    End Sub


    ''' <summary>
    ''' Same nine-step scheme as sitaanf18 for the f19 buttons, storing the string in
    ''' skidresistance. Here the value is stored before f19gekies is set, but both happen before
    ''' Calculate_VCI.
    ''' </summary>
    Public Sub sitaanf19(ByVal i As String)
        f19vgood.Image = BF19vgoodOFF
        f19vgoodgood.Image = BF19vgoodgoodOFF
        f19good.Image = BF19goodOFF
        f19goodfair.Image = BF19goodfairOFF
        f19fair.Image = BF19fairOFF
        f19fairpoor.Image = BF19fairpoorOFF
        f19poor.Image = BF19poorOFF
        f19poorvpoor.Image = BF19poorvpoorOFF
        f19vpoor.Image = BF19vpoorOFF
        If i = "1" Then f19vgood.Image = BF19vgoodON
        If i = "1.5" Then f19vgoodgood.Image = BF19vgoodgoodON
        If i = "2" Then f19good.Image = BF19goodON
        If i = "2.5" Then f19goodfair.Image = BF19goodfairON
        If i = "3" Then f19fair.Image = BF19fairON
        If i = "3.5" Then f19fairpoor.Image = BF19fairpoorON
        If i = "4" Then f19poor.Image = BF19poorON
        If i = "4.5" Then f19poorvpoor.Image = BF19poorvpoorON
        If i = "5" Then f19vpoor.Image = BF19vpoorON
        skidresistance = i
        f19gekies = True
        Calculate_VCI()
    End Sub

    ''' <summary>
    ''' Takes a single Char, so only one-character codes reach it. The mapping is "1" to
    ''' bf20adequate, "2" to bf20warning and "3" to bf20inadequate. Any other character turns all
    ''' three off but is still stored in surfacedrainage.
    ''' </summary>
    Public Sub sitaanf20(ByVal i As Char)
        bf20adequate.Image = Bf20adequateOFF
        bf20inadequate.Image = Bf20inadequateOFF
        bf20warning.Image = Bf20warningOFF
        If i = "1" Then bf20adequate.Image = Bf20adequateON
        If i = "2" Then bf20warning.Image = Bf20warningON
        If i = "3" Then bf20inadequate.Image = Bf20inadequateON
        f20gekies = True
        surfacedrainage = i
        Calculate_VCI()
    End Sub

    ''' <summary>
    ''' Four-state selector: "0" lights bf21none, "1" safe, "2" warning and "3" unsafe. The Char is
    ''' stored in unpavedshouldercondition before Calculate_VCI reruns with it.
    ''' </summary>
    Public Sub sitaanf21(ByVal i As Char)
        bf21none.Image = Bf21noneOFF
        bf21safe.Image = Bf21safeOFF
        bf21warning.Image = Bf21warningOFF
        bf21unsafe.Image = Bf21unsafeOFF
        If i = "0" Then bf21none.Image = Bf21noneON
        If i = "1" Then bf21safe.Image = Bf21safeON
        If i = "2" Then bf21warning.Image = Bf21warningON
        If i = "3" Then bf21unsafe.Image = Bf21unsafeON
        f21gekies = True
        unpavedshouldercondition = i
        Calculate_VCI()
    End Sub
    ''' <summary>
    ''' Same four-state pattern for the f22 buttons, with "0" none, "1" vgood, "2" fair and "3"
    ''' vpoor, stored in pavedshouldercondition.
    ''' </summary>
    Public Sub sitaanf22(ByVal i As Char)
        f22none.Image = Bf22noneOFF
        f22vgood.Image = Bf22vgoodOFF
        f22fair.Image = Bf22fairOFF
        f22vpoor.Image = Bf22vpoorOFF
        If i = "0" Then f22none.Image = Bf22noneON
        If i = "1" Then f22vgood.Image = Bf22vgoodON
        If i = "2" Then f22fair.Image = Bf22fairON
        If i = "3" Then f22vpoor.Image = Bf22vpoorON
        f22gekies = True
        pavedshouldercondition = i
        Calculate_VCI()
    End Sub

    ''' <summary>
    ''' Picks priority A, B or C for one attention row. Setting attentiongekies and unchecking
    ''' attentionnone first means any priority choice cancels the none option. Unlike the f18 to f22
    ''' selectors, no Calculate_VCI call follows, so storing the priority triggers no recalculation
    ''' here.
    ''' </summary>
    Public Sub sitaanattentionroutine(ByVal i As Char)
        attentiongekies = True
        attentionnone.Checked = False
        ' The A, B and C bitmaps are the same fields used by the reseal and lrehab rows, so the
        ' same image objects are shown on several buttons at once.
        battentionroutinea.Image = BUTattentionAOFF
        battentionroutineb.Image = BUTattentionBOFF
        battentionroutinec.Image = BUTattentionCOFF
        If i = "A" Then battentionroutinea.Image = BUTattentionAON
        If i = "B" Then battentionroutineb.Image = BUTattentionBON
        If i = "C" Then battentionroutinec.Image = BUTattentionCON
        ' A character other than A, B or C leaves all three buttons off, yet it is still stored as
        ' the priority.
        attentionroutinepriority = i

    End Sub

    ''' <summary>
    ''' Same steps as sitaanattentionroutine for the reseal row, storing the choice in
    ''' attentionresealpriority; selecting here does not clear the routine or lrehab rows.
    ''' </summary>
    Public Sub sitaanattentionreseal(ByVal i As Char)
        attentiongekies = True
        attentionnone.Checked = False
        battentionresealA.Image = BUTattentionAOFF
        battentionresealB.Image = BUTattentionBOFF
        battentionresealC.Image = BUTattentionCOFF
        If i = "A" Then battentionresealA.Image = BUTattentionAON
        If i = "B" Then battentionresealB.Image = BUTattentionBON
        If i = "C" Then battentionresealC.Image = BUTattentionCON
        attentionresealpriority = i
    End Sub

    ''' <summary>
    ''' Third attention row, stored in attentionlightrehabpriority. Each row keeps its own priority
    ''' field, so all three rows can hold a choice at the same time.
    ''' </summary>
    Public Sub sitaanattentionlrehab(ByVal i As Char)
        attentiongekies = True
        attentionnone.Checked = False
        battentionlrehabA.Image = BUTattentionAOFF
        battentionlrehabB.Image = BUTattentionBOFF
        battentionlrehabC.Image = BUTattentionCOFF
        If i = "A" Then battentionlrehabA.Image = BUTattentionAON
        If i = "B" Then battentionlrehabB.Image = BUTattentionBON
        If i = "C" Then battentionlrehabC.Image = BUTattentionCON
        attentionlightrehabpriority = i
    End Sub

End Class
