' Loads pictures from disk into PictureBox controls and scales them to a target size with their
' aspect ratio kept, plus a file existence test and a repeated substring replacement.
' LadeBildInPicturebox checks the path with FileExists, copies the bitmap out of its stream and
' hands it to AutoSizeImage, which returns either the same image or a new scaled one.
' GroesseZoomBild computes the size an image takes when fitted into a box.
Imports System.IO

Module mdlUnterprogramme

    Public Sub LadeBildInPicturebox(ByVal strDatei As String,
                                    ByVal picBox As PictureBox,
                                    Optional ByVal maxWidth As Integer = 0,
                                    Optional ByVal maxHeight As Integer = 0,
                                    Optional ByVal bStretch As Boolean = False)
        Dim bigBMP As Bitmap
        Dim strm As FileStream

        ' A missing file or a directory path clears the picture box instead of throwing.
        If FileExists(strDatei) Then
            strm = New FileStream(strDatei, FileMode.Open, FileAccess.Read)
            ' A Bitmap needs its stream as long as it lives, so a copy is kept and the stream
            ' closed, also when the file is no image.
            Try
                Using bmpDatei As New Bitmap(strm)
                    bigBMP = New Bitmap(bmpDatei)
                End Using
            Finally
                strm.Close()
            End Try
            ' Zero means no limit was given, so the box's own size is used.
            If maxWidth = 0 Then maxWidth = picBox.Width
            If maxHeight = 0 Then maxHeight = picBox.Height
            picBox.Image = AutoSizeImage(bigBMP, maxWidth, maxHeight, bStretch)
            ' A resized copy leaves the full-size picture unused.
            If picBox.Image IsNot bigBMP Then bigBMP.Dispose()
        Else
            picBox.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Returns True only for an existing entry that is neither a directory nor a volume label, and
    ''' any error from GetAttr, such as a missing path, gives False.
    ''' </summary>
    Public Function FileExists(ByVal FileName As String) As Boolean
        Try
            'Use GetAttr to test for the file's existence.
            Return (GetAttr(FileName) And _
                    (FileAttribute.Volume Or FileAttribute.Directory)) = 0
        Catch ex As Exception
            'GetAttr will Return An Error If The file Is Not found.
            Return False
        End Try
    End Function

    Public Function AutoSizeImage(ByVal oBitmap As Image, ByVal maxWidth As Integer, ByVal maxHeight As Integer, _
     Optional ByVal bStretch As Boolean = False) As Image

        Dim oGraphic As Graphics
        ' Comparing the shape of the box with that of the image decides which side limits the
        ' scale.
        Dim fRatio As Single = maxWidth / maxHeight
        Dim nWidth As Integer = oBitmap.Width
        Dim nHeight As Integer = oBitmap.Height
        Dim fBitmapRatio As Single = nWidth / nHeight

        ' Images that already fit come back unchanged unless bStretch asks for scaling, which can
        ' also enlarge them.
        If (nWidth > maxWidth) Or (nHeight > maxHeight) Or bStretch Then
            ' Example: box 400x300 (ratio 1.33) and image 800x400 (ratio 2); the image is wider,
            ' so the else branch gives width 400 and height 400/(800/400)=200.
            If fBitmapRatio <= fRatio Then
                nWidth = CInt((nWidth / (nHeight / maxHeight)))
                nHeight = maxHeight
            Else
                nHeight = CInt((nHeight / (nWidth / maxWidth)))
                nWidth = maxWidth
            End If

            ' Covers a very thin image whose short side rounds to zero pixels, which Bitmap cannot
            ' create.
            If (nWidth = 0) Or (nHeight = 0) Then : Return oBitmap : End If

            Dim oBitmapNew As Bitmap = New Bitmap(nWidth, nHeight)
            oGraphic = Graphics.FromImage(oBitmapNew)

            Try
                oGraphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                oGraphic.DrawImage(oBitmap, New Rectangle(0, 0, nWidth, nHeight))
            Finally
                If Not oGraphic Is Nothing Then : oGraphic.Dispose() : End If
            End Try

            Return oBitmapNew

        Else
            Return oBitmap
        End If

    End Function

    Public Function GroesseZoomBild(ByVal picUebergabe As PictureBox) As Point
        Dim intPicWidth As Integer = 0
        Dim intPicHeight As Integer = 0
        Dim sngRatio As Single = picUebergabe.Image.Width / picUebergabe.Image.Height

        ' Width limits first. Example: box 400x300 and image 800x400 give height 200, which fits
        ' under 300, then width 200*2=400, so the Point is (400,200) with X as width and Y as
        ' height. picUebergabe.Image must be set.
        intPicHeight = CInt(picUebergabe.Width / sngRatio)
        'Bild wollte zu klein werden!
        If intPicHeight > picUebergabe.Height Then intPicHeight = picUebergabe.Height
        intPicWidth = CInt(intPicHeight * sngRatio)

        Dim pktCoord As New Point(intPicWidth, intPicHeight)

        Return pktCoord
    End Function

    Public Function Ersetze(ByVal ImString As String, _
                            ByVal alt As String, _
                            ByVal neu As String) As String
        Dim b As Integer
        Do
            ' Each pass replaces the first occurrence and trims the whole string; for example
            ' Ersetze("a-b-c", "-", " ") gives "a b-c" and then "a b c".
            If InStr(ImString, alt) Then
                b = InStr(ImString, alt)
                ImString = Left(ImString, b - 1) & neu & _
                Right(ImString, Len(ImString) + 1 - b - Len(alt))
                ImString = Trim(ImString)
            End If
        Loop Until InStr(ImString, alt) = 0
        Return ImString
    End Function

End Module
