' Saves a still from fMain's running video player into a per-link folder under the data directory,
' writing it as BMP, PNG and JPG under one name derived from the survey distance. ButPhoto_Click
' first requires a selected link, then calls TakePhoto only when bUseCamera is set. TakePhoto
' creates the folder, picks a name not yet used, then writes the three files and reports the JPG
' path in tStatus.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class fQUARETRA12
    Inherits System.Windows.Forms.Form


    Sub TakePhoto()

        Dim dirstrB As String = fMain.tDataDirectoryData.Text
        Dim dirstr As String = dirstrB & "\Video\Front\"
        Dim sName As String = "Link_0000.000.jpg"
        Dim sName2 As String = "Link_0000.000.bmp"
        Dim sName3 As String = "Link_0000.000.png"
        Dim nameval As Double = 0

        ' Each link gets its own folder, named from the trimmed link text and created on the first
        ' capture.
        dirstr = dirstr & Trim(tLink.Text)

        If Dir(dirstr, FileAttribute.Directory) = "" Then
            'create folder
            MkDir(dirstr)
        End If

        dirstr = dirstr & "\"
        ' Image.Save takes the path as it is, so it is built with the platform's separator.
        dirstr = Replace(dirstr, "\", IO.Path.DirectorySeparatorChar)


        ' The name is keyed to the distance shown: the "Survey Not Started" text gives 0, and Val
        ' reads only a leading number, so other text without one also gives 0.
        If ltotalafstand.Text = "Survey Not Started" Then
            nameval = 0
        Else
            nameval = Val(ltotalafstand.Text)
        End If

        ' Adds 0.001 until makejpgname yields a JPG name not already in the folder; only the .jpg
        ' file is checked, and the .bmp and .png names are derived from it.
        Do

            sName = makejpgname(tLink.Text, nameval)

            If File.Exists(dirstr & sName) Then
                nameval = nameval + 0.001
            Else
                Exit Do
            End If

        Loop

        sName2 = Replace(sName, ".jpg", ".bmp")
        sName3 = Replace(sName, ".jpg", ".png")

        ' With the player stopped, no file is written and tStatus keeps its old text.
        If fMain.VideoSourcePlayer1.IsRunning Then
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(dirstr & sName2, Imaging.ImageFormat.Bmp)
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(dirstr & sName3, Imaging.ImageFormat.Png)
            fMain.VideoSourcePlayer1.GetCurrentVideoFrame().Save(dirstr & sName, fMain.jpgEncoder, fMain.myEncoderParameters)

            tStatus.Text = "Captured Image to : " & dirstr & sName

        End If

    End Sub


    ''' <summary>
    ''' Returns the first decoder whose FormatID equals the format's Guid, or Nothing when none
    ''' matches.
    ''' </summary>
    Private Function GetEncoder(ByVal format As System.Drawing.Imaging.ImageFormat) As System.Drawing.Imaging.ImageCodecInfo

        Dim codecs As System.Drawing.Imaging.ImageCodecInfo() = System.Drawing.Imaging.ImageCodecInfo.GetImageDecoders()

        Dim codec As System.Drawing.Imaging.ImageCodecInfo
        For Each codec In codecs
            If codec.FormatID = format.Guid Then
                Return codec
            End If
        Next codec
        Return Nothing

    End Function

    Private Sub ButPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPhoto.Click
        ' Rejects an empty link and any text starting with the "Not Selected" placeholder.
        If tLink.Text = "" Or Mid(tLink.Text, 1, 12) = "Not Selected" Then
            MsgBox("Please select a Link")
            Exit Sub
        End If


        If bUseCamera Then
            TakePhoto()
        End If
    End Sub

    ''' <summary>
    ''' Fits to maxWidth first, then shrinks to maxHeight if still too tall, keeping the aspect
    ''' ratio: a 500x1000 image with maxWidth 400 and maxHeight 300 becomes 400x800, then 150x300.
    ''' </summary>
    Private Function ScaleBitmap(ByVal img As Image, ByVal maxHeight As Integer, ByVal maxWidth As Integer) As Bitmap

        Dim scaledHeight As Integer = img.Height
        Dim scaledWidth As Integer = img.Width

        ' Get height.
        scaledHeight = CType(scaledHeight * maxWidth / scaledWidth, Integer)
        scaledWidth = maxWidth


        If scaledHeight > maxHeight Then

            ' We Hit the Height limit, scale so that Height fits.
            scaledWidth = CType(scaledWidth * maxHeight / scaledHeight, Integer)
            scaledHeight = maxHeight
        Else
        End If

        Dim output As New Bitmap(img, scaledWidth, scaledHeight)
        Return output

    End Function


    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The form's components are disposed only on an explicit Dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
