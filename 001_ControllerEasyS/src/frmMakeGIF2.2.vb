' Renders a text animation as a numbered series of JPEG frames. The message appears one character
' per frame, reaches full length, then shrinks back to one character. Each frame is drawn on the
' background picture and can include an RX image and a logo. The text gets a graded drop shadow,
' an outline in the background color and the foreground text on top. Frames are then cropped and
' saved to DirGifData. Positions set in picGif's on-screen coordinates are scaled to image pixels,
' and the frame count, per-frame timing flag and shift values are left in shared arrays.
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class frmMakeGIF2
    Inherits System.Windows.Forms.Form


    Private Sub MakeMsgAnimeAgain()

        ' With On Error Resume Next any failing step, such as CInt on non-numeric combo text, is
        ' skipped and execution carries on, so the affected variable keeps its default of zero
        ' instead of raising an exception.
        On Error Resume Next
        Dim i As Integer
        Dim iy As Integer
        Dim iWidth1 As Integer
        Dim iWidth2 As Integer
        Dim iHeight1 As Integer
        Dim ic As Integer

        Dim ShadowRound As Integer
        Dim ShadowDepth As Integer


        Dim stMsg As String

        Dim stGifGazou As String
        Dim stGifM As String

        Dim stシャドー色 As String
        Dim stF色 As String
        Dim stB色 As String

        Dim X1 As Integer
        Dim Y1 As Integer

        Dim X2 As Integer
        Dim Y2 As Integer
        Dim X8 As Integer
        Dim Y8 As Integer
        Dim X9 As Integer
        Dim Y9 As Integer

        Dim gr As Graphics


        'シャドーの回り込みの座標
        Dim stShadowDepthX(40) As Integer
        ' Both offset arrays are used from index 1 to ShadowDeepN; the upper bound of 40 covers
        ' the largest depth of 30.
        Dim stShadowDepthY(40) As Integer

        Dim WidthBack1 As Integer
        Dim WidthBack2 As Integer


        Dim ShadowDeepN As Integer


        Cursor = Cursors.WaitCursor
        KillData()


        On Error Resume Next

        ShadowRound = CInt(cmbShadow.Text)
        ShadowDepth = CInt(cmbDepth.Text)



        ' The shadow color is kept as the index (1 to 141) of the matching Color_Kind name, later
        ' used to read its red, green and blue parts from sR, sG and sB.
        For i = 1 To 141
            If cmbSColor.Text = Color_Kind(i) Then
                stシャドー色 = CStr(i)
                Exit For
            End If
        Next i


        iWidth2 = CInt(cmbWidth.Text)


        If rSel1.Checked = True Then
            stGifGazou = "AnimeG01.jpg"
        Else
            stGifGazou = "AnimeG02.jpg"
        End If

        stF色 = cmbFColor.Text
        stB色 = cmbBColor.Text


        stMsg = txMsg.Text
        ' MsgMacro leaves the expanded message in msgNew, and its length, not that of the raw text
        ' box, drives the frame count.
        MsgMacro(stMsg)
        stGifM = msgNew



        Dim LenStR As Integer

        LenStR = Len(msgNew)
        ' Frames grow to full length and shrink back, sharing the full frame: a 3-character
        ' message gives 5 frames, A, AB, ABC, AB, A.
        MaxSlideCount = LenStR * 2 - 1


        '----色設定-------


        For i = 1 To 141
            If stF色 = Color_Kind(i) Then
                txGifFont10.ForeColor = Color_Code(i)
                Exit For
            End If
        Next i

        For i = 1 To 141
            If stB色 = Color_Kind(i) Then
                txGifFont10.BackColor = Color_Code(i)
                Exit For
            End If
        Next i

        '-----------------


        If File.Exists(DirSlide + stGifGazou) = True Then

            LoadGif(DirSlide + stGifGazou)


            GIFImg = GIFOriginal
            picGif.Image = GIFImg


            Dim KHai As Double

            ' Ratio of image pixel width to picGif's on-screen width, so positions chosen on the
            ' control land in the same place on the image; a 1280-pixel image in a 640-wide box
            ' gives 2, turning Gif4x 50 into X1 100.
            KHai = GIFOriginal.Width / picGif.Width

            X1 = CInt(Gif4x * KHai)
            Y1 = CInt(Gif4Y * KHai)
            Dim CPoint9 As New PointF(X1, Y1)



            gr = Graphics.FromImage(GIFImg)
            Dim cfont9 As System.Drawing.Font

            If ckItalic.Checked = True Then
                cfont9 = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
            Else
                cfont9 = New Font(txGifFont10.Font, txMsg.Font.Style)
            End If


            myBrush = New SolidBrush(txGifFont10.ForeColor)
            myBrushB = New SolidBrush(txGifFont10.BackColor)


            Dim PicRXWidth As Integer
            Dim PicRXImageWidth As Integer
            Dim PicGifWidth As Integer
            Dim PicGifImageWidth As Integer

            ' Widths are captured once before the loop, because picGif.Image is replaced by a
            ' reloaded picture during the shrinking frames.
            PicRXWidth = PicRX.Width
            PicRXImageWidth = PicRX.Image.Width
            PicGifWidth = picGif.Width
            PicGifImageWidth = picGif.Image.Width

            Dim PicLogoWidth As Integer
            Dim PicLogoImageWidth As Integer
            PicLogoWidth = PicLogo.Width
            PicLogoImageWidth = PicLogo.Image.Width

            For i = 1 To LenStR * 2 - 1
                '----- 必要な部分の抽出 -------

                If i < LenStR Then
                    ' In the growing phase the background is not reloaded, so each longer string
                    ' is drawn over the previous frame's shorter string, which it overlays.
                    CQ_DataM = stGifM.Substring(0, i)
                    If i = LenStR Then
                        LoadGif(DirSlide + stGifGazou)
                        GIFImg = GIFOriginal

                        gr = Graphics.FromImage(GIFImg)
                    End If
                Else
                    ' From the full frame on, the length is 2*LenStR - i, giving LenStR at i =
                    ' LenStR and 1 at the last frame; the background is reloaded with a new
                    ' Graphics because drawing a shorter string over the old frame would leave the
                    ' earlier characters showing.
                    CQ_DataM = stGifM.Substring(0, CInt(LenStR * 2 - i))

                    LoadGif(DirSlide + stGifGazou)
                    GIFImg = GIFOriginal
                    picGif.Image = GIFImg
                    gr.Dispose()
                    gr = Graphics.FromImage(GIFImg)
                End If

                If CkRX.Checked = True Then
                    X2 = CInt(Gif6x * KHai)
                    Y2 = CInt(Gif6Y * KHai)
                    Dim Cpoint10 As New PointF(X2, Y2)
                    Dim KHai2 As Double
                    Dim GIFIMG9 As Image

                    ' The RX image is sized so that its share of the GIF width matches its
                    ' on-screen share: a 100-wide box showing a 200-pixel image beside a 400-wide
                    ' picGif showing an 800-pixel image gives 100/400*800/200 = 1, leaving it
                    ' unscaled.
                    KHai2 = PicRXWidth / PicGifWidth * PicGifImageWidth / PicRXImageWidth

                    GIFIMG9 = Magnify(imgRX, KHai2, InterpolationMode.HighQualityBicubic)

                    gr.DrawImage(GIFIMG9, Cpoint10)


                    Dim pen7 As New Pen(System.Drawing.Color.White, 2)
                    ' A 2-pixel white border is drawn around the pasted RX image at its scaled
                    ' size.
                    gr.DrawRectangle(pen7, X2, Y2, GIFIMG9.Width, GIFIMG9.Height)
                    pen7.Dispose()
                End If

                If CkLogo.Checked = True Then
                    X8 = CInt(Gif7x * KHai)
                    Y8 = CInt(Gif7Y * KHai)
                    Dim Cpoint11 As New PointF(X8, Y8)
                    Dim KHai3 As Double
                    Dim GIFIMG10 As Image
                    '------- Magnify -------

                    KHai3 = PicLogoWidth / PicGifWidth * PicGifImageWidth / PicLogoImageWidth
                    ' The logo is scaled by the same rule as the RX image but is pasted without a
                    ' border.
                    GIFIMG10 = Magnify(imgLogo, KHai3, InterpolationMode.HighQualityBicubic)

                    gr.DrawImage(GIFIMG10, Cpoint11)

                End If


                ' CheckWidth3 leaves the current string's size in NowWidth and NowHeight, which
                ' the crop below reads; it must run before WidthBack1 and WidthBack2 are captured.
                CheckWidth3(CQ_DataM)


                If i = 1 Then
                    ' WidthBack1 holds the one-character width from frame 1 and WidthBack2 the
                    ' full-text width from the middle frame; both pad the crop width below.
                    WidthBack1 = NowWidth
                End If
                If i = LenStR Then
                    WidthBack2 = NowWidth

                End If

                ' Depth settings 0 to 4 map to 10 to 30 shadow layers in steps of 5; any other
                ' value keeps the previous count, which starts at 0 and then draws no layers.
                Select Case ShadowDepth
                    Case 0
                        ShadowDeepN = 10
                    Case 1
                        ShadowDeepN = 15
                    Case 2
                        ShadowDeepN = 20
                    Case 3
                        ShadowDeepN = 25
                    Case 4
                        ShadowDeepN = 30
                    Case Else
                End Select


                If ShadowRound > 0 Then
                    ' Each direction fills offsets running from N pixels away to 1 pixel away, so
                    ' layer 1 is farthest from the text. Cases 1 to 4 step diagonally up-left,
                    ' down-left, up-right and down-right (y grows downward), 5 goes straight up
                    ' and 6 straight down; N = 10 in case 1 gives (-10,-10) through (-1,-1).
                    Select Case ShadowRound
                        Case 1
                            For ic = 1 To ShadowDeepN
                                stShadowDepthX(ic) = (-1 * (ShadowDeepN + 1)) + ic
                                stShadowDepthY(ic) = -1 * (ShadowDeepN + 1) + ic
                            Next ic
                        Case 2
                            For ic = 1 To ShadowDeepN
                                stShadowDepthX(ic) = (-1 * (ShadowDeepN + 1)) + ic
                                stShadowDepthY(ic) = ShadowDeepN + 1 - ic
                            Next ic
                        Case 3
                            For ic = 1 To ShadowDeepN
                                stShadowDepthX(ic) = ShadowDeepN + 1 - ic
                                stShadowDepthY(ic) = (-1 * (ShadowDeepN + 1)) + ic
                            Next ic
                        Case 4
                            For ic = 1 To ShadowDeepN
                                stShadowDepthX(ic) = ShadowDeepN + 1 - ic
                                stShadowDepthY(ic) = ShadowDeepN + 1 - ic
                            Next ic
                        Case 5
                            For ic = 1 To ShadowDeepN
                                stShadowDepthX(ic) = 0
                                stShadowDepthY(ic) = (-1 * (ShadowDeepN + 1)) + ic
                            Next ic
                        Case 6
                            For ic = 1 To ShadowDeepN
                                stShadowDepthX(ic) = 0
                                stShadowDepthY(ic) = ShadowDeepN + 1 - ic
                            Next ic
                        Case Else
                    End Select


                    ' Layer ic moves each color part toward 255 by (ic-1)/N of the gap, the
                    ' divisor in each case matching that depth's layer count, so the farthest
                    ' layer has the pure shadow color and the nearest is lightest; red 0 with N =
                    ' 10 gives 0 at layer 1 and 229.5, passed on as an integer, at layer 10.
                    For ic = 1 To ShadowDeepN
                        Select Case ShadowDepth

                            Case 0
                                myBrush2x(ic) = New SolidBrush(Color.FromArgb(255, sR(CInt(stシャドー色)) + (255 - sR(CInt(stシャドー色))) / 10 * (ic - 1), sG(CInt(stシャドー色)) + (255 - sG(CInt(stシャドー色))) / 10 * (ic - 1), sB(CInt(stシャドー色)) + (255 - sB(CInt(stシャドー色))) / 10 * (ic - 1)))
                            Case 1
                                myBrush2x(ic) = New SolidBrush(Color.FromArgb(255, sR(CInt(stシャドー色)) + (255 - sR(CInt(stシャドー色))) / 15 * (ic - 1), sG(CInt(stシャドー色)) + (255 - sG(CInt(stシャドー色))) / 15 * (ic - 1), sB(CInt(stシャドー色)) + (255 - sB(CInt(stシャドー色))) / 15 * (ic - 1)))
                            Case 2
                                myBrush2x(ic) = New SolidBrush(Color.FromArgb(255, sR(CInt(stシャドー色)) + (255 - sR(CInt(stシャドー色))) / 20 * (ic - 1), sG(CInt(stシャドー色)) + (255 - sG(CInt(stシャドー色))) / 20 * (ic - 1), sB(CInt(stシャドー色)) + (255 - sB(CInt(stシャドー色))) / 20 * (ic - 1)))
                            Case 3
                                myBrush2x(ic) = New SolidBrush(Color.FromArgb(255, sR(CInt(stシャドー色)) + (255 - sR(CInt(stシャドー色))) / 25 * (ic - 1), sG(CInt(stシャドー色)) + (255 - sG(CInt(stシャドー色))) / 25 * (ic - 1), sB(CInt(stシャドー色)) + (255 - sB(CInt(stシャドー色))) / 25 * (ic - 1)))
                            Case 4
                                myBrush2x(ic) = New SolidBrush(Color.FromArgb(255, sR(CInt(stシャドー色)) + (255 - sR(CInt(stシャドー色))) / 30 * (ic - 1), sG(CInt(stシャドー色)) + (255 - sG(CInt(stシャドー色))) / 30 * (ic - 1), sB(CInt(stシャドー色)) + (255 - sB(CInt(stシャドー色))) / 30 * (ic - 1)))
                            Case Else
                        End Select
                    Next ic

                End If



                ' Draw order matters: shadow layers far to near, then the outline, then the
                ' foreground text, so each later pass covers the earlier ones.
                For ic = 1 To ShadowDeepN
                    gr.DrawString(CQ_DataM, cfont9, myBrush2x(ic), X1 + stShadowDepthX(ic), Y1 + stShadowDepthY(ic))
                Next ic

                ' The outline stamps the text in the background color at every offset in a square
                ' of plus or minus iWidth2 pixels; a width of 2 gives 25 stamps.
                For ic = -iWidth2 To iWidth2
                    For iy = -iWidth2 To iWidth2
                        gr.DrawString(CQ_DataM, cfont9, myBrushB, X1 + ic, Y1 + iy)
                    Next iy
                Next ic

                gr.DrawString(CQ_DataM, cfont9, myBrush, CPoint9)

                ' Frame 1 is saved uncropped, while later frames keep only the rectangle from the
                ' image's top-left corner out to the text's right and bottom edges.
                If i > 1 Then
                    Select Case stShadow21
                        ' Values 2, 4 and 6 of stShadow21 allow half the text height again below
                        ' the text and clamp the height to the image; other values use the text
                        ' height alone and leave it unclamped.
                        Case 2, 4, 6
                            iHeight1 = CInt(Y1 + (NowHeight * 1.5))
                            If iHeight1 > GIFImg.Height Then
                                iHeight1 = GIFImg.Height
                            End If
                            iWidth1 = X1 + NowWidth + WidthBack1
                            If iWidth1 > GIFImg.Width Then
                                iWidth1 = GIFImg.Width
                            End If
                        Case Else
                            iHeight1 = Y1 + NowHeight
                            iWidth1 = X1 + NowWidth + WidthBack1
                            If iWidth1 > GIFImg.Width Then
                                iWidth1 = GIFImg.Width
                            End If
                    End Select
                    ' The full-text frame and the one after it use the frame-1 width plus the
                    ' full-text width, from the text's start.
                    If (i = LenStR) Or (i = LenStR + 1) Then
                        iWidth1 = X1 + WidthBack2 + WidthBack1
                    End If


                    ' The top-left iWidth1 by iHeight1 region of the frame is copied into a new
                    ' bitmap at the same position, so the source and destination rectangles are
                    ' equal.
                    Dim bmp6 As New Bitmap(iWidth1, iHeight1)
                    Dim grA7 As Graphics = Graphics.FromImage(bmp6)
                    Dim topRect As New Rectangle(0, 0, iWidth1, iHeight1)
                    Dim copyRect As New Rectangle(0, 0, _
                            topRect.Width, topRect.Height)

                    grA7.DrawImage(GIFImg, copyRect, topRect, _
                            GraphicsUnit.Pixel)
                    grA7.Dispose()


                    picGif.Image = GIFImg


                    Dim ss1 As String

                    ' Str puts a leading space before positive numbers, which Trim removes, giving
                    ' names such as AnimeData12.jpg.
                    ss1 = DirGifData & "AnimeData" & Trim(Str(i)) & ".jpg"

                    bmp6.Save(ss1, System.Drawing.Imaging.ImageFormat.Jpeg)
                    bmp6.Dispose()
                    picGif.Refresh()
                Else
                    picGif.Image = GIFImg
                    Dim ss1 As String

                    ss1 = DirGifData & "AnimeData" & Trim(Str(i)) & ".jpg"
                    GIFImg.Save(ss1, System.Drawing.Imaging.ImageFormat.Jpeg)
                    picGif.Refresh()


                End If


                picGif.Refresh()

                ' Only the full-text frame is flagged with 1 in imgTime and every other frame gets
                ' 0; ShiftX and ShiftY are reset to 0 for each frame.
                If i = LenStR Then
                    imgTime(i) = 1
                Else
                    imgTime(i) = 0
                End If

                ShiftX(i) = 0
                ShiftY(i) = 0

            Next i

        End If

        ' The frame count is shown even when the background file is missing and no frames were
        ' written.
        Label9.Text = CStr(MaxSlideCount)


        Cursor = Cursors.Default

    End Sub

End Class
