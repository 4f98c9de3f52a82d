' Builds twenty JPEG frames for a transition between the two slide pictures AnimeG01.jpg and
' AnimeG02.jpg in DirSlide, using one of two effects: a vertical scroll or wipe, or a window that
' opens from the centre. Both routines follow the same path. They go through the picture pair
' twice, first from picture 1 to picture 2 and then back, with ten frames each way. On every frame
' they draw the optional RX image and logo, then a shadowed and outlined text message, and save
' the result as AnimeDataN.jpg in DirGifData. Positions are taken in preview (picGif) coordinates
' and scaled to image pixels by RateS21. Each routine also records each bitmap in imgShow, marks
' frames 10 and 20 in ImgTime, and sets MaxSlideCount.
Imports System.IO

Partial Public Class frmMakeGIF2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' stScroll decides where the ScrollUD2 strip is cut. 0 cuts it from the top edge of the first
    ''' picture; any other value cuts it from y equal to the current step offset.
    ''' </summary>
    Dim stScroll As Integer

    ''' <summary>
    ''' Scroll transition. Each frame takes the picture being replaced and draws a strip of it over
    ''' a fresh copy of the incoming picture. The strip loses one tenth of the height per frame,
    ''' until frame 10 shows only the incoming picture.
    ''' </summary>
    Private Sub ScrollUD2()

        ' A statement that fails is skipped and execution goes on with the next one, so the
        ' routine does not raise an error.
        On Error Resume Next

        Dim i, j As Integer
        Dim BData, BData2x As String
        Dim S, T, S21, T21 As Integer
        Dim stMsg21, stColor21, stBColor21 As String
        Dim RateS21 As Double
        Dim stAC(40), stBD(40) As Integer
        Dim ShadowColor, ShadowDeepN As Integer

        Dim g As Graphics
        Dim stx As Double
        Dim stR, stG, stB As Integer
        Dim T1, T2, S2 As Integer
        Dim n, stImgNo As Integer

        Dim AnimeMax As Integer


        Me.Cursor = Cursors.WaitCursor

        KillData()

        AnimeMax = 0

        Dim BData1 As String
        BData1 = "AnimeG01.jpg"
        ' If the first picture exists, it is loaded into GIFOriginal and previewed. AnimeMax
        ' counts how many of the two pictures were found.
        If File.Exists(DirSlide & BData1) = True Then
            Call LoadGif(DirSlide & BData1)

            Dim imgX As Image = GIFOriginal
            picGif.Image = imgX
            picGif.Refresh()

            AnimeMax = AnimeMax + 1
        End If
        T = 640

        Dim BData2 As String
        BData2 = "AnimeG02.jpg"
        ' When the second picture exists, it replaces GIFOriginal, so the scale below is taken
        ' from the second picture.
        If File.Exists(DirSlide & BData2) = True Then
            Call LoadGif(DirSlide & BData2)

            Dim imgX As Image = GIFOriginal
            picGif.Image = imgX
            T = imgX.Width
            picGif.Refresh()

            AnimeMax = AnimeMax + 1
        End If

        ' RateS21 converts preview coordinates to image pixels. For example, a 1280-wide image in
        ' a 320-wide picGif gives 4, and a text position of (50, 20) on screen becomes (200, 80)
        ' in the frame.
        RateS21 = GIFOriginal.Width / picGif.Width
        S21 = Gif4x * RateS21
        T21 = Gif4Y * RateS21

        ' pointx is where the main text is drawn. The shadow and outline offsets below are added
        ' to S21 and T21.
        Dim pointx As New System.Drawing.PointF(S21, T21)

        stMsg21 = txMsg.Text
        stColor21 = cmbFColor.Text
        stBColor21 = cmbBColor.Text

        Call MsgMacro(stMsg21)
        ' CQ_DataM holds the text drawn on every frame. It is taken from msgNew after MsgMacro has
        ' processed the txMsg text.
        CQ_DataM = msgNew

        ' Colour names are searched over indices 1 to 141 and the first match wins. If nothing
        ' matches, ShadowColor stays 0 and the text box colours keep their previous values.
        For i = 1 To 141
            If cmbSColor.Text = Color_Kind(i) Then
                ShadowColor = i
                Exit For
            End If
        Next

        For i = 1 To 141
            If stColor21 = Color_Kind(i) Then
                txGifFont10.ForeColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If stBColor21 = Color_Kind(i) Then
                txGifFont10.BackColor = Color_Code(i)
                Exit For
            End If
        Next

        ' These widths are read once, before the loop. The overlay scale factors are computed from
        ' them on every frame.
        Dim PicRXWidth, PicRXImageWidth, PicGifWidth, PicGifImageWidth, PicLogoImageWidth, PicLogoWidth As Integer

        PicRXWidth = PicRX.Width
        PicRXImageWidth = PicRX.Image.Width

        PicGifWidth = picGif.Width
        PicGifImageWidth = picGif.Image.Width

        PicLogoWidth = PicLogo.Width
        PicLogoImageWidth = PicLogo.Image.Width

        ' With j = 1, picture 1 gives way to picture 2 (frames 1 to 10). With j = 2 the pair is
        ' swapped (frames 11 to 20), so the sequence ends where it began.
        For j = 1 To 2

            n = n + 1

            Select Case j
                Case 1
                    BData = "AnimeG01.jpg"
                    BData2x = "AnimeG02.jpg"

                Case 2
                    BData = "AnimeG02.jpg"
                    BData2x = "AnimeG01.jpg"

            End Select

            For i = 1 To 10
                ' The frame number runs 1 to 10 on the first pass and 11 to 20 on the second. For
                ' example, n = 2 and i = 3 give frame 13.
                stImgNo = i + 10 * (n - 1)


                ' stImgTime is 1 only on the last frame of each pass, and it is copied into
                ' ImgTime further down.
                If i = 10 Then
                    stImgTime = 1
                Else
                    stImgTime = 0
                End If


                ' Both pictures are read from file again for every frame, because the previous
                ' frame's bitmap was drawn on and is kept in imgShow.
                ' Each keeps its stream, a copy in memory, as an image reads from it while it lives.
                Dim streamOriginal As System.IO.MemoryStream = _
                    New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DirSlide & BData))
                Dim imgOriginal As Bitmap
                imgOriginal = Bitmap.FromStream(streamOriginal)


                Dim streamTemp As System.IO.MemoryStream = _
                    New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DirSlide & BData2x))
                Dim imgTemp As Bitmap
                imgTemp = Image.FromStream(streamTemp)

                T1 = imgTemp.Width
                T2 = imgTemp.Height
                ' All layers for this frame are composited onto imgTemp, the incoming picture. Its
                ' width T1 and height T2 set the strip size.
                g = Graphics.FromImage(imgTemp)

                ' At i = 10 no strip is drawn, so the frame is the incoming picture with only the
                ' overlays and text.
                If i = 10 Then
                Else

                    Dim t1PaX As Integer
                    ' With a height of 480 the step is 48. At i = 3, T = 144, and a strip 336 high
                    ' is cut from the first picture and drawn at (0, 144) over the second. The
                    ' strip loses 48 rows each step.
                    t1PaX = T2 / 10
                    T = t1PaX * i
                    Dim t1PaY As Integer

                    t1PaY = T2 - t1PaX * i

                    Dim A As Graphics


                    A = Graphics.FromImage(imgOriginal)
                    Dim imageTemp As New Bitmap(T1, t1PaY)
                    Dim rB As Graphics
                    rB = Graphics.FromImage(imageTemp)
                    ' With stScroll 0, the top rows of the outgoing picture are drawn lower each
                    ' frame, so it appears pushed down. Otherwise the rows are taken from T
                    ' downward and drawn at the same height, so the picture stays in place while
                    ' the incoming one covers it from the top.
                    If stScroll = 0 Then
                        Dim rectSource1 As New Rectangle(0, 0, T1, t1PaY)
                        Dim rectDestination1 As New Rectangle(0, 0, rectSource1.Width, rectSource1.Height)
                        rB.DrawImage(imgOriginal, rectDestination1, rectSource1, GraphicsUnit.Pixel)
                    Else

                        Dim rectSource1 As New Rectangle(0, T, T1, t1PaY)
                        Dim rectDestination1 As New Rectangle(0, 0, rectSource1.Width, rectSource1.Height)
                        rB.DrawImage(imgOriginal, rectDestination1, rectSource1, GraphicsUnit.Pixel)
                    End If

                    Dim pointA As New System.Drawing.PointF(0, T)

                    ' The strip is pasted at y = T over the incoming picture, which stays visible
                    ' above it.
                    g.DrawImage(imageTemp, pointA)
                    A.Dispose()
                    rB.Dispose()


                End If

                ' The RX image is placed at Gif6x and Gif6Y, scaled to image pixels. stx keeps its
                ' size in proportion to the frame as it appears in the preview. For example, a
                ' PicRX 100 wide, a picGif 400 wide, a picGif image 1600 wide and a PicRX image
                ' 200 wide give 100/400*1600/200 = 2.
                If CkRX.Checked = True Then
                    S = Gif6x * RateS21
                    T = Gif6Y * RateS21
                    Dim pointw As New System.Drawing.PointF(S, T)
                    stx = PicRXWidth / PicGifWidth * PicGifImageWidth / PicRXImageWidth
                    Dim Img2X As Image = Magnify(imgRX, stx, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic)
                    g.DrawImage(Img2X, pointw)
                    Dim Mypen As Pen
                    Mypen = New Pen(Color.White, 2)
                    ' A white frame 2 pixels wide is drawn around the magnified RX image, at the
                    ' same position and size.
                    g.DrawRectangle(Mypen, S, T, Img2X.Width, Img2X.Height)
                    Mypen.Dispose()
                End If

                ' The logo is placed and scaled the same way from Gif7x and Gif7Y, without a
                ' frame.
                If CkLogo.Checked = True Then
                    S2 = Gif7x * RateS21
                    T2 = Gif7Y * RateS21
                    Dim pointg As New System.Drawing.PointF(S2, T2)
                    stx = PicLogoWidth / PicGifWidth * PicGifImageWidth / PicLogoImageWidth
                    Dim Img3x As Image = Magnify(imgLogo, stx, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic)
                    g.DrawImage(Img3x, pointg)

                End If

                Dim stFont As Font
                ' The font comes from txGifFont10 with the style of txMsg, and italic is added
                ' when ckItalic is checked. The font is disposed at the end of the frame.
                If ckItalic.Checked = True Then
                    stFont = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
                Else
                    stFont = New Font(txGifFont10.Font, txMsg.Font.Style)
                End If


                ' The text and outline brushes take the colours set on txGifFont10 by the lookups
                ' above.
                myBrush = New SolidBrush(txGifFont10.ForeColor)
                myBrushB = New SolidBrush(txGifFont10.BackColor)

                ' stShadowD21 values 0 to 4 give 10, 15, 20, 25 or 30 shadow layers. Any other
                ' value leaves ShadowDeepN as it was. stAC and stBD reach index 40, so 30 layers
                ' fit.
                Select Case stShadowD21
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
                End Select

                ' Layer 1 sits ShadowDeepN pixels from the text and the last layer sits 1 pixel
                ' away. Cases 1 to 4 run diagonally: x and y negative; x negative, y positive; x
                ' positive, y negative; both positive. Cases 5 and 6 run straight up or down. With
                ' 10 layers, case 1 goes from (-10, -10) to (-1, -1).
                Select Case stShadow21
                    Case 1
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0 - (ShadowDeepN + 1) + S
                            stBD(S) = 0 - (ShadowDeepN + 1) + S
                        Next S
                    Case 2
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0 - (ShadowDeepN + 1) + S
                            stBD(S) = ShadowDeepN + 1 - S
                        Next S
                    Case 3
                        For S = 1 To ShadowDeepN
                            stAC(S) = ShadowDeepN + 1 - S
                            stBD(S) = 0 - (ShadowDeepN + 1) + S
                        Next S
                    Case 4
                        For S = 1 To ShadowDeepN
                            stAC(S) = ShadowDeepN + 1 - S
                            stBD(S) = ShadowDeepN + 1 - S
                        Next S
                    Case 5
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0
                            stBD(S) = 0 - (ShadowDeepN + 1) + S
                        Next S
                    Case 6
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0
                            stBD(S) = ShadowDeepN + 1 - S
                        Next S
                End Select

                ' Each layer fades from the shadow colour toward white, in steps of 1/ShadowDeepN
                ' of the remaining distance to 255. With 10 layers and a red value of 0, layer 1
                ' has red 0 and layer 10 has red 229.5, which Integer assignment rounds to 230.
                If stShadow21 > 0 Then
                    For S = 1 To ShadowDeepN
                        Select Case stShadowD21
                            Case 0
                                '10%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 10 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 10 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 10 * (S - 1)

                            Case 1
                                '15%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 15 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 15 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 15 * (S - 1)

                            Case 2
                                '20%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 20 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 20 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 20 * (S - 1)

                            Case 3
                                '25%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 25 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 25 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 25 * (S - 1)

                            Case 4
                                '30%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 30 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 30 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 30 * (S - 1)

                        End Select

                        myBrush2x(S) = New SolidBrush(Color.FromArgb(255, stR, stG, stB))
                    Next S


                    ' Layers are drawn from the farthest and darkest to the nearest and lightest,
                    ' so each nearer layer lies on top of the one before.
                    For S = 1 To ShadowDeepN
                        g.DrawString(CQ_DataM, stFont, myBrush2x(S), S21 + stAC(S), T21 + stBD(S))
                    Next S

                End If

                ' The text is drawn in the background colour at every offset in a square of
                ' half-width MsgWidth21, which gives an outline. For example, MsgWidth21 = 2 means
                ' 25 draws, and 0 means a single draw exactly under the text.
                For S = -MsgWidth21 To MsgWidth21
                    For T = -MsgWidth21 To MsgWidth21
                        g.DrawString(CQ_DataM, stFont, myBrushB, S21 + S, T21 + T)
                    Next T
                Next S
                ' The main text is drawn last, so it sits on top of the shadow and outline.
                g.DrawString(CQ_DataM, stFont, myBrush, pointx)

                If stImgTime = 1 Then
                    ImgTime(stImgNo) = 1
                Else
                    ImgTime(stImgNo) = 0
                End If


                Dim CQ_File As String

                ' Str puts a leading space before a positive number and Trim removes it, so frame
                ' 7 is saved as AnimeData7.jpg and frame 15 as AnimeData15.jpg.
                CQ_File = DirGifData & "AnimeData" & Trim(Microsoft.VisualBasic.Str(stImgNo)) & ".jpg"

                picGif.Image = imgTemp
                picGif.Image.Save(CQ_File, System.Drawing.Imaging.ImageFormat.Jpeg)
                picGif.Refresh()

                ' The whole composited bitmap is kept for this frame, with a zero shift.
                imgShow(stImgNo) = imgTemp
                ShiftX(stImgNo) = 0
                ShiftY(stImgNo) = 0
                g.Dispose()
                stFont.Dispose()
            Next i

        Next j
        ' After both passes stImgNo is 20, the number of frames produced.
        MaxSlideCount = stImgNo


        Label9.Text = CStr(MaxSlideCount)

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Window transition. Each frame takes the outgoing picture and pastes onto it a centred
    ''' vertical strip of the incoming picture, one tenth of the width wider each frame. Overlays
    ''' and text are drawn on top as in ScrollUD2.
    ''' </summary>
    Public Sub OpenWindow()
        On Error Resume Next
        Dim i, j As Integer
        Dim BData, BData2x As String
        Dim S, T, S21, T21 As Integer
        Dim stMsg21, stColor21, stBColor21 As String
        Dim RateS21 As Double
        Dim stAC(40), stBD(40) As Integer
        Dim ShadowColor, ShadowDeepN As Integer
        Dim PicRXWidth, PicRXImageWidth, PicGifWidth, PicGifImageWidth, PicLogoWidth, PicLogoImageWidth As Integer
        Dim S1, S5, T5, U1, U2 As Integer
        Dim stR, stG, stB As Integer
        Dim stImgNo As Integer


        Me.Cursor = Cursors.WaitCursor

        KillData()

        BData = "AnimeG01.jpg"

        stMsg21 = txMsg.Text
        stColor21 = cmbFColor.Text
        stBColor21 = cmbBColor.Text

        Call MsgMacro(stMsg21)
        CQ_DataM = msgNew


        ' The first picture is read here only to fix RateS21 and the text position. The frames
        ' themselves are read again from the files inside the loop.
        Dim streamOriginal As System.IO.FileStream = _
            New System.IO.FileStream(DirSlide & BData, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        GIFOriginal = Image.FromStream(streamOriginal)
        streamOriginal.Close()

        RateS21 = GIFOriginal.Width / picGif.Width
        S21 = Gif4x * RateS21
        T21 = Gif4Y * RateS21

        Dim pointx As New System.Drawing.PointF(S21, T21)

        For i = 1 To 141
            If cmbSColor.Text = Color_Kind(i) Then
                ShadowColor = i
                Exit For
            End If
        Next

        For i = 1 To 141
            If stColor21 = Color_Kind(i) Then
                ' The text colour is stored on frmMain.txGifFont, and the text brush reads it from
                ' there.
                frmMain.txGifFont.ForeColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If stBColor21 = Color_Kind(i) Then
                txGifFont10.BackColor = Color_Code(i)
                Exit For
            End If
        Next

        Call MsgMacro(stMsg21)
        CQ_DataM = msgNew


        Dim n As Integer
        n = 0

        PicRXWidth = PicRX.Width
        PicRXImageWidth = PicRX.Image.Width

        PicGifWidth = picGif.Width
        PicGifImageWidth = picGif.Image.Width
        PicLogoWidth = PicLogo.Width
        PicLogoImageWidth = PicLogo.Image.Width


        ' The pair order is the same as in ScrollUD2: picture 1 to picture 2 for frames 1 to 10,
        ' then back for frames 11 to 20.
        For j = 1 To 2

            n = n + 1

            Select Case j
                Case 1
                    BData = "Animeg01.jpg"
                    BData2x = "Animeg02.jpg"

                Case 2
                    BData = "Animeg02.jpg"
                    BData2x = "Animeg01.jpg"
            End Select

            For i = 1 To 10
                stImgNo = i + 10 * (n - 1)


                If i = 10 Then
                    stImgTime = 1
                Else
                    stImgTime = 0

                End If

                ' Each picture keeps its stream, a copy in memory, as in ScrollUD2.
                Dim imgOriginal As Bitmap
                Dim streamOriginal2 As System.IO.MemoryStream = _
                        New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DirSlide & BData))
                imgOriginal = Bitmap.FromStream(streamOriginal2)

                Dim streamTemp As System.IO.MemoryStream = _
                    New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DirSlide & BData2x))
                ' imgPaste is the incoming picture, and the window strip is cut from it.
                imgPaste = Image.FromStream(streamTemp)


                ' S1 is the window width and S is the left edge that centres it. For example, with
                ' a width of 640 and i = 3, S1 is 192 and S is 224, so columns 224 to 415 of the
                ' incoming picture show. At i = 10, S is 0 and the whole picture shows.
                S1 = imgOriginal.Width / 10 * i
                S = (imgOriginal.Width - imgOriginal.Width / 10 * i) / 2
                Dim imgTmp2x As Bitmap
                ' A new Bitmap starts fully transparent. Only the strip at the top left is
                ' painted, so drawing this bitmap changes nothing outside the window.
                imgTmp2x = New Bitmap(imgPaste.Width, T21 + imgPaste.Height)
                Dim rG2x As Graphics
                rG2x = Graphics.FromImage(imgTmp2x)
                Dim rectSource1 As New Rectangle(S, 0, S1, imgPaste.Height)
                Dim rectDestination1 As New Rectangle(0, 0, rectSource1.Width, rectSource1.Height)
                rG2x.DrawImage(imgPaste, rectDestination1, rectSource1, GraphicsUnit.Pixel)
                rG2x.Dispose()

                ' S5 keeps the window edge because S is reused as a loop counter in the shadow and
                ' outline loops before the crop below.
                S5 = S
                T5 = 0

                Dim pointP As New System.Drawing.PointF(S5, T5)

                ' The window's left edge is recorded in ShiftX, under the index one below the
                ' frame number. On the first frame it is set to 0.
                If i = 1 Then
                    ShiftX(stImgNo - 1) = 0
                    ShiftY(stImgNo - 1) = 0
                Else
                    ShiftX(stImgNo - 1) = S
                    ShiftY(stImgNo - 1) = 0
                End If

                Dim g As Graphics
                ' The strip is drawn onto the outgoing picture at (S, 0), exactly where its
                ' columns came from.
                g = Graphics.FromImage(imgOriginal)
                g.DrawImage(imgTmp2x, pointP)

                Dim stx As Double

                ' U1 and U2 carry the overlay positions, so S and T are left untouched. The scale
                ' and white frame are as in ScrollUD2.
                If CkRX.Checked = True Then
                    U1 = Gif6x * RateS21
                    U2 = Gif6Y * RateS21
                    Dim pointw As New System.Drawing.PointF(U1, U2)
                    stx = PicRXWidth / PicGifWidth * PicGifImageWidth / PicRXImageWidth
                    Dim Img2X As Image = Magnify(imgRX, stx, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic)
                    g.DrawImage(Img2X, pointw)
                    Dim Mypen As Pen
                    Mypen = New Pen(Color.White, 2)
                    g.DrawRectangle(Mypen, U1, U2, Img2X.Width, Img2X.Height)
                    Mypen.Dispose()
                End If

                If CkLogo.Checked = True Then
                    U1 = Gif7x * RateS21
                    U2 = Gif7Y * RateS21
                    Dim pointg As New System.Drawing.PointF(U1, U2)
                    stx = PicLogoWidth / PicGifWidth * PicGifImageWidth / PicLogoImageWidth
                    Dim Img3x As Image = Magnify(imgLogo, stx, System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic)
                    g.DrawImage(Img3x, pointg)

                End If
                Dim stFont As Font
                If ckItalic.Checked = True Then
                    stFont = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
                Else
                    stFont = New Font(txGifFont10.Font, txMsg.Font.Style)
                End If

                ' The text brush uses the colour stored on frmMain.txGifFont above.
                myBrush = New SolidBrush(frmMain.txGifFont.ForeColor)

                myBrushB = New SolidBrush(txGifFont10.BackColor)

                Select Case stShadowD21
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
                End Select

                Select Case stShadow21
                    Case 1
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0 - (ShadowDeepN + 1) + S
                            stBD(S) = 0 - (ShadowDeepN + 1) + S
                        Next S
                    Case 2
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0 - (ShadowDeepN + 1) + S
                            stBD(S) = ShadowDeepN + 1 - S
                        Next S
                    Case 3
                        For S = 1 To ShadowDeepN
                            stAC(S) = ShadowDeepN + 1 - S
                            stBD(S) = 0 - (ShadowDeepN + 1) + S
                        Next S
                    Case 4
                        For S = 1 To ShadowDeepN
                            stAC(S) = ShadowDeepN + 1 - S
                            stBD(S) = ShadowDeepN + 1 - S
                        Next S
                    Case 5
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0
                            stBD(S) = 0 - (ShadowDeepN + 1) + S
                        Next S
                    Case 6
                        For S = 1 To ShadowDeepN
                            stAC(S) = 0
                            stBD(S) = ShadowDeepN + 1 - S
                        Next S
                End Select

                If stShadow21 > 0 Then
                    For S = 1 To ShadowDeepN
                        Select Case stShadowD21
                            Case 0
                                '10%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 10 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 10 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 10 * (S - 1)

                            Case 1
                                '15%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 15 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 15 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 15 * (S - 1)

                            Case 2
                                '20%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 20 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 20 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 20 * (S - 1)

                            Case 3
                                '25%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 25 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 25 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 25 * (S - 1)

                            Case 4
                                '30%
                                stR = sR(ShadowColor) + (255 - sR(ShadowColor)) / 30 * (S - 1)
                                stG = sG(ShadowColor) + (255 - sG(ShadowColor)) / 30 * (S - 1)
                                stB = sB(ShadowColor) + (255 - sB(ShadowColor)) / 30 * (S - 1)

                        End Select

                        myBrush2x(S) = New SolidBrush(Color.FromArgb(255, stR, stG, stB))
                    Next S


                    For S = 1 To ShadowDeepN
                        g.DrawString(CQ_DataM, stFont, myBrush2x(S), S21 + stAC(S), T21 + stBD(S))
                    Next S

                End If

                For S = -MsgWidth21 To MsgWidth21
                    For T = -MsgWidth21 To MsgWidth21
                        g.DrawString(CQ_DataM, stFont, myBrushB, S21 + S, T21 + T)
                    Next T
                Next S
                g.DrawString(CQ_DataM, stFont, myBrush, pointx)

                ' TmpX is a crop of the composited frame: the window strip only, S1 wide and as
                ' high as the picture, starting at S5. It is filled only when i > 1.
                Dim TmpW, TmpH As Integer
                TmpW = S1
                TmpH = imgOriginal.Height
                Dim TmpX As Bitmap
                TmpX = New Bitmap(TmpW, TmpH)
                If i = 1 Then
                Else
                    Dim gT As Graphics
                    gT = Graphics.FromImage(TmpX)
                    Dim rectSourceT As New Rectangle(S5, 0, TmpW, TmpH)
                    Dim rectDestinationT As New Rectangle(0, 0, rectSourceT.Width, rectSourceT.Height)
                    gT.DrawImage(imgOriginal, rectDestinationT, rectSourceT, GraphicsUnit.Pixel)
                    gT.Dispose()
                End If

                If stImgTime = 1 Then
                    ImgTime(stImgNo) = 1
                Else
                    ImgTime(stImgNo) = 0
                End If

                Dim CQ_File As String
                CQ_File = DirGifData & "AnimeData" & Trim(Microsoft.VisualBasic.Str(stImgNo)) & ".jpg"


                ' The first frame is saved whole. Later frames save only the window strip, whose
                ' position is recorded in ShiftX.
                If i = 1 Then
                    picGif.Image = imgOriginal
                Else
                    picGif.Image = TmpX
                End If
                picGif.Image.Save(CQ_File, System.Drawing.Imaging.ImageFormat.Jpeg)
                picGif.Refresh()

                ' imgShow always keeps the full composited picture, even when only the strip was
                ' saved to the file.
                imgShow(stImgNo) = imgOriginal
                g.Dispose()
                stFont.Dispose()

            Next i
        Next j

        ' As in ScrollUD2, twenty frames are produced, and the count is shown in Label9.
        MaxSlideCount = stImgNo

        Label9.Text = CStr(MaxSlideCount)

        Me.Cursor = Cursors.Default

    End Sub

End Class
