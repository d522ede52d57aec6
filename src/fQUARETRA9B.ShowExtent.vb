' Handles the extent and validation side of an assessment form, which rates functions through rows
' of five image buttons. ShowButtonExtent stores the chosen extent for a function code and
' recalculates through Calculate_VCI and writematrix. It then repaints that function's five
' buttons so only the chosen one shows its "_1" bitmap, and recalculates again. Text-box handlers
' either swap a prompt text and colour on click and leave, or copy typed values into shared fields
' and save them with rewriteconfig. F3CHECK reads the function-3 button images back through
' checkbuttonstatus and adds any problems to fErrorNotComplete's list.
Imports ArcViewShapeFileDLLNET
Imports System.Data.OleDb
Imports System.Math
Partial Public Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Records nbutton (expected 1 to 5) as the extent for the function code nfunction, then
    ''' updates that function's button row to match. The shared arrays are indexed by the raw
    ''' function code, so dbuttonExtent and dbutton must reach index 71. A code with no block below
    ''' only stores the value and runs the two recalculations, with no image change. Calculate_VCI
    ''' and writematrix run both before and after the blocks, so the second run sees
    ''' dbutton(nfunction, 0) already set back to 0.
    ''' </summary>
    Sub ShowButtonExtent(ByVal nfunction As Integer, ByVal nbutton As Integer)
        ' Stored before the first Calculate_VCI so that this recalculation already uses the new
        ' extent.
        dbuttonExtent(nfunction) = nbutton
        Calculate_VCI()
        writematrix()

        ' Each block resets all five images to "_0" and then sets only the chosen one to "_1".
        ' This removes any earlier choice. For example, nfunction = 3 and nbutton = 2 leaves
        ' butsfe1, 3, 4 and 5 on degree_N_0 and butsfe2 on degree_2_1. With nbutton = 0 or 6,
        ' every button stays on "_0" while dbuttonExtent still holds that value. Each code is
        ' tested with its own If, and the codes differ, so at most one block runs per call.
        If nfunction = 3 Then
            ' Sets slot 0 of this function's dbutton row to 0 whenever an extent is picked. The
            ' butsfd0 image, which F3CHECK reads for that state, is not repainted here.
            dbutton(nfunction, 0) = 0
            ' Paths are built by plain concatenation, so dynamicloc must already end with a
            ' directory separator. Bitmap.FromFile throws FileNotFoundException if a bitmap is
            ' missing, which would stop the sub before the second recalculation.
            butsfe1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butsfe2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butsfe3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butsfe4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butsfe5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            ' Only one of these five tests can match. It overwrites the "_0" image just set, and
            ' that highlighted image is the state checkbuttonstatus later reads back.
            If nbutton = 1 Then butsfe1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsfe2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsfe3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsfe4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsfe5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If

        ' Code 31 drives the butspe row with the same reset-then-highlight pattern and shares the
        ' same bitmap files as code 3.
        If nfunction = 31 Then
            dbutton(nfunction, 0) = 0
            butspe1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butspe2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butspe3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butspe4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butspe5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butspe1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butspe2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butspe3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butspe4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butspe5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")
        End If

        ' Code 4 drives the butsce row.
        If nfunction = 4 Then
            dbutton(nfunction, 0) = 0
            butsce1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butsce2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butsce3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butsce4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butsce5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsce1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsce2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsce3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsce4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsce5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 5 drives the butsale row.
        If nfunction = 5 Then
            dbutton(nfunction, 0) = 0
            butsale1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butsale2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butsale3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butsale4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butsale5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsale1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsale2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsale3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsale4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsale5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 6 drives the butsbce row.
        If nfunction = 6 Then
            dbutton(nfunction, 0) = 0
            butsbce1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butsbce2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butsbce3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butsbce4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butsbce5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsbce1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsbce2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsbce3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsbce4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsbce5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 7 drives the butsbfe row. Code 71 is a separate value handled below, not a variant
        ' of 7.
        If nfunction = 7 Then
            dbutton(nfunction, 0) = 0
            butsbfe1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butsbfe2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butsbfe3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butsbfe4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butsbfe5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsbfe1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsbfe2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsbfe3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsbfe4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsbfe5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 71 drives the butsdse row, so dbuttonExtent and dbutton need an entry at index 71.
        If nfunction = 71 Then
            dbutton(nfunction, 0) = 0
            butsdse1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            butsdse2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            butsdse3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            butsdse4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            butsdse5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then butsdse1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then butsdse2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then butsdse3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then butsdse4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then butsdse5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 8 drives the bcbse row.
        If nfunction = 8 Then
            dbutton(nfunction, 0) = 0
            bcbse1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bcbse2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bcbse3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bcbse4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bcbse5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bcbse1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bcbse2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bcbse3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bcbse4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bcbse5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 9 drives the bcle row.
        If nfunction = 9 Then
            dbutton(nfunction, 0) = 0
            bcle1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bcle2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bcle3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bcle4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bcle5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bcle1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bcle2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bcle3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bcle4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bcle5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Codes 10 to 17 each drive a row named bf plus the code, for example 10 uses bf10e1 to
        ' bf10e5.
        If nfunction = 10 Then
            dbutton(nfunction, 0) = 0
            bf10e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf10e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf10e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf10e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf10e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf10e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf10e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf10e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf10e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf10e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 11 uses the bf11e buttons.
        If nfunction = 11 Then
            dbutton(nfunction, 0) = 0
            bf11e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf11e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf11e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf11e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf11e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf11e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf11e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf11e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf11e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf11e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 12 uses the bf12e buttons.
        If nfunction = 12 Then
            dbutton(nfunction, 0) = 0
            bf12e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf12e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf12e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf12e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf12e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf12e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf12e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf12e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf12e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf12e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 13 uses the bf13e buttons.
        If nfunction = 13 Then
            dbutton(nfunction, 0) = 0
            bf13e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf13e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf13e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf13e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf13e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf13e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf13e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf13e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf13e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf13e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 14 uses the bf14e buttons.
        If nfunction = 14 Then
            dbutton(nfunction, 0) = 0
            bf14e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf14e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf14e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf14e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf14e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf14e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf14e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf14e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf14e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf14e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 15 uses the bf15e buttons.
        If nfunction = 15 Then
            dbutton(nfunction, 0) = 0
            bf15e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf15e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf15e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf15e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf15e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf15e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf15e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf15e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf15e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf15e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 16 uses the bf16e buttons.
        If nfunction = 16 Then
            dbutton(nfunction, 0) = 0
            bf16e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf16e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf16e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf16e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf16e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf16e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf16e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf16e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf16e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf16e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Code 17 uses the bf17e buttons, the last code with its own row here.
        If nfunction = 17 Then
            dbutton(nfunction, 0) = 0
            bf17e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_0.bmp")
            bf17e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_0.bmp")
            bf17e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_0.bmp")
            bf17e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_0.bmp")
            bf17e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_0.bmp")
            If nbutton = 1 Then bf17e1.Image = Bitmap.FromFile(dynamicloc & "degree_1_1.bmp")
            If nbutton = 2 Then bf17e2.Image = Bitmap.FromFile(dynamicloc & "degree_2_1.bmp")
            If nbutton = 3 Then bf17e3.Image = Bitmap.FromFile(dynamicloc & "degree_3_1.bmp")
            If nbutton = 4 Then bf17e4.Image = Bitmap.FromFile(dynamicloc & "degree_4_1.bmp")
            If nbutton = 5 Then bf17e5.Image = Bitmap.FromFile(dynamicloc & "degree_5_1.bmp")

        End If
        ' Recalculates after the row block, so the results and the written matrix include the
        ' cleared dbutton(nfunction, 0). For codes without a block this repeats the first pass
        ' with unchanged data.
        Calculate_VCI()
        writematrix()
    End Sub
    Sub sitaanf18(ByVal i As String)

    End Sub


    Sub sitaanf19(ByVal i As String)

    End Sub

    Sub sitaanf20(ByVal i As Char)

    End Sub

    Sub sitaanf21(ByVal i As Char)

    End Sub

    Sub sitaanf22(ByVal i As Char)

    End Sub

    Sub sitaanattentionroutine(ByVal i As Char)

    End Sub
    Sub sitaanattentionreseal(ByVal i As Char)

    End Sub
    Sub sitaanattentionlrehab(ByVal i As Char)

    End Sub
    Sub sitaanattentionhrehab(ByVal i As Char)

    End Sub

    ''' <summary>
    ''' The prompt text "Road No" doubles as the empty state. Clicking clears it only when it still
    ''' equals the prompt, so typed text survives a click. Code that reads tRoadNo.Text must treat
    ''' "Road No" as no value.
    ''' </summary>
    Private Sub troadno_MouseClick(sender As Object, e As MouseEventArgs) Handles tRoadNo.MouseClick
        If tRoadNo.Text = "Road No" Then tRoadNo.Text = "" : tRoadNo.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' On leaving an empty box, the prompt comes back in DarkBlue, which tells the prompt apart
    ''' from black user text.
    ''' </summary>
    Private Sub troadno_Leave(sender As Object, e As EventArgs) Handles tRoadNo.Leave
        If tRoadNo.Text = "" Then tRoadNo.ForeColor = Color.DarkBlue : tRoadNo.Text = "Road No"
    End Sub

    ''' <summary>
    ''' Same prompt rule for the start kilometre box. An empty box shows "Start km" again, so
    ''' readers must treat that text as blank.
    ''' </summary>
    Private Sub tstartkm_Leave(sender As Object, e As EventArgs) Handles tStartkm.Leave
        If tStartkm.Text = "" Then tStartkm.ForeColor = Color.DarkBlue : tStartkm.Text = "Start km"
    End Sub

    ''' <summary>
    ''' Clears only the exact prompt "Start km". Any other content, including a partly edited
    ''' prompt, is kept.
    ''' </summary>
    Private Sub tstartkm_MouseClick(sender As Object, e As MouseEventArgs) Handles tStartkm.MouseClick
        If tStartkm.Text = "Start km" Then tStartkm.Text = "" : tStartkm.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached with AddHandler. Otherwise the
    ''' "Start Description" prompt is never cleared by a click.
    ''' </summary>
    Private Sub tstartdesc_MouseClick(sender As Object, e As MouseEventArgs)
        If tStartDesc.Text = "Start Description" Then tStartDesc.Text = "" : tStartDesc.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Like the click handler above, this has no Handles clause, so it restores the prompt only
    ''' when wired up explicitly.
    ''' </summary>
    Private Sub tstartdesc_Leave(sender As Object, e As EventArgs)
        If tStartDesc.Text = "" Then tStartDesc.ForeColor = Color.DarkBlue : tStartDesc.Text = "Start Description"

    End Sub

    ''' <summary>
    ''' Restores "End km" in DarkBlue when the box is left empty. Unlike the other prompt boxes it
    ''' uses a block If, with the same effect.
    ''' </summary>
    Private Sub tendkm_Leave(sender As Object, e As EventArgs) Handles tEndkm.Leave
        If tEndkm.Text = "" Then
            tEndkm.ForeColor = Color.DarkBlue
            tEndkm.Text = "End km"
        End If
    End Sub

    ''' <summary>
    ''' Clears the prompt and switches to black text only when the box still holds exactly "End km".
    ''' </summary>
    Private Sub tendkm_MouseClick(sender As Object, e As MouseEventArgs) Handles tEndkm.MouseClick
        If tEndkm.Text = "End km" Then
            tEndkm.Text = ""
            tEndkm.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so like tstartdesc_MouseClick it runs only if attached at run time.
    ''' </summary>
    Private Sub tenddesc_MouseClick(sender As Object, e As MouseEventArgs)
        If tEndDesc.Text = "End Description" Then tEndDesc.Text = "" : tEndDesc.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Restores the "End Description" prompt on leave when empty. It also needs wiring, since there
    ''' is no Handles clause.
    ''' </summary>
    Private Sub tenddesc_Leave(sender As Object, e As EventArgs)
        If tEndDesc.Text = "" Then tEndDesc.ForeColor = Color.DarkBlue : tEndDesc.Text = "End Description"

    End Sub

    ''' <summary>
    ''' Saves the assessor name as soon as the box loses focus. Leaving the box empty keeps the
    ''' earlier assessor value and skips rewriteconfig. Text of only spaces passes the check and is
    ''' stored as an empty string after Trim.
    ''' </summary>
    Private Sub tassessor_Leave(sender As Object, e As EventArgs) Handles tAssessor.Leave
        If Not tAssessor.Text = "" Then
            ' Trim removes leading and trailing spaces from the shared assessor field before it is
            ' written to the configuration.
            assessor = Trim(tAssessor.Text)
            rewriteconfig()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the prompt boxes, any click wipes the width, including a real value. The Leave
    ''' handler below puts the stored roadwidth back if nothing new is typed.
    ''' </summary>
    Private Sub troadwidth_MouseClick(sender As Object, e As MouseEventArgs) Handles tRoadWidth.MouseClick
        tRoadWidth.Text = ""
    End Sub

    ''' <summary>
    ''' Acts as a commit-or-revert step. Empty text brings back the last saved roadwidth without
    ''' saving. Any other text becomes the new roadwidth and is saved through rewriteconfig, with no
    ''' numeric check here. For example, clicking and then tabbing away with no typing shows the
    ''' previous width again and leaves the configuration file untouched.
    ''' </summary>
    Private Sub troadwidth_Leave(sender As Object, e As EventArgs) Handles tRoadWidth.Leave
        If tRoadWidth.Text = "" Then
            tRoadWidth.Text = roadwidth
        Else
            roadwidth = tRoadWidth.Text
            ' Writes the box from the stored field, so the box shows whatever form roadwidth holds
            ' after the assignment.
            tRoadWidth.Text = roadwidth
            rewriteconfig()
        End If
    End Sub

    ''' <summary>
    ''' Same commit-or-revert rule for shoulder width. Empty text restores shoulderwidth, and any
    ''' other text is stored and saved through rewriteconfig.
    ''' </summary>
    Private Sub tshoulderwidth_Leave(sender As Object, e As EventArgs) Handles tshoulderwidth.Leave
        If tshoulderwidth.Text = "" Then
            tshoulderwidth.Text = shoulderwidth
        Else
            shoulderwidth = tshoulderwidth.Text
            tshoulderwidth.Text = shoulderwidth
            rewriteconfig()
        End If
    End Sub

    ''' <summary>
    ''' Clears the box on every click, relying on the Leave handler above to restore the saved width
    ''' if the user types nothing.
    ''' </summary>
    Private Sub tshoulderwidth_MouseClick(sender As Object, e As MouseEventArgs) Handles tshoulderwidth.MouseClick
        tshoulderwidth.Text = ""
    End Sub
    ''' <summary>
    ''' Checks that the function-3 degree and extent rows are consistent, using checkbuttonstatus on
    ''' each button image as the selected test. If the degree-0 button is selected, every extent
    ''' button must be unselected. Otherwise at least one degree from 1 to 5 and at least one extent
    ''' must be selected. Each failure adds one line to fErrorNotComplete.ListBox1 and sets
    ''' ietsfalse to True. Neither is ever cleared here, so callers must reset both before a fresh
    ''' validation pass.
    ''' </summary>
    Sub F3CHECK()
        ' The starting value has no effect, because hr is set again inside the degree-0 branch
        ' before it is read.
        Dim hr As Boolean = True
        If checkbuttonstatus(butsfd0.Image) Then
            hr = True
            If checkbuttonstatus(butsfe1.Image) Then hr = False
            If checkbuttonstatus(butsfe2.Image) Then hr = False
            If checkbuttonstatus(butsfe3.Image) Then hr = False
            If checkbuttonstatus(butsfe4.Image) Then hr = False
            If checkbuttonstatus(butsfe5.Image) Then hr = False
            ' Example: degree 0 selected and butsfe3 showing its "_1" image gives hr = False and
            ' exactly one message, however many extent buttons are on.
            If hr = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Surfacing Failures Degree -> Degree = 0,but extent clicked,extent must be empty also")
                ietsfalse = True
            End If
        Else
            ' Runs only when degree 0 is not selected. fr becomes True if any of degrees 1 to 5
            ' reads as selected.
            Dim fr As Boolean = False
            If checkbuttonstatus(butsfd1.Image) Then fr = True
            If checkbuttonstatus(butsfd2.Image) Then fr = True
            If checkbuttonstatus(butsfd3.Image) Then fr = True
            If checkbuttonstatus(butsfd4.Image) Then fr = True
            If checkbuttonstatus(butsfd5.Image) Then fr = True
            If fr = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Surfacing Failures Degree -> Not Selected")
                ietsfalse = True
            End If
            ' The extent check does not depend on the degree result, so an empty row can add both
            ' messages. For example, with nothing selected, the degree and extent "Not Selected"
            ' lines are both listed, and ietsfalse is set twice.
            Dim gr As Boolean = False
            If checkbuttonstatus(butsfe1.Image) Then gr = True
            If checkbuttonstatus(butsfe2.Image) Then gr = True
            If checkbuttonstatus(butsfe3.Image) Then gr = True
            If checkbuttonstatus(butsfe4.Image) Then gr = True
            If checkbuttonstatus(butsfe5.Image) Then gr = True
            If gr = False Then
                fErrorNotComplete.ListBox1.Items.Add("Engineering Assessment -> Surfacing -> Surfacing Failures Extent -> Not Selected")
                ietsfalse = True
            End If
        End If
    End Sub
End Class
