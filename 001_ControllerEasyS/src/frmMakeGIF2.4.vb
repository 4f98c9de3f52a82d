' Renders a ten-frame JPEG sequence for the form's animation from one of two background images, in
' two styles. Blur sharpens a coarse background frame by frame. EnLargeImg grows a sharp copy of
' the background over a coarse one from a chosen anchor, and crops each frame to that copy. Both
' read the same controls and stamp the message at positions scaled from picGif coordinates to
' image pixels: shadow layers, then a back-color outline, then the foreground text. Each frame is
' saved as AnimeData1.jpg to AnimeData10.jpg in DirGifData, shown in picGif and kept in imgShow,
' and only frame 10 is flagged in imgTime.
Imports System.Drawing.Drawing2D
Imports System.IO

Partial Public Class frmMakeGIF2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Anchor code that EnLargeImg reads from cmbDirect on every frame; Val turns non-numeric text
    ''' into 0, which selects the centered layout.
    ''' </summary>
    Dim Direction As Integer
    ''' <summary>
    ''' Holds frames 1 to 10 from the last run of either method. Both methods write indexes 1 to 10
    ''' without resizing it, so it must already hold at least 11 elements; otherwise On Error Resume
    ''' Next silently skips the stores.
    ''' </summary>
    Dim imgShow() As Image
    ''' <summary>
    ''' Selects the anchor, from 0 to 8, that EnLargeImg uses to place the growing sharp copy on the
    ''' backdrop.
    ''' </summary>
    Friend WithEvents cmbDirect As System.Windows.Forms.ComboBox
    '--------------------------------------------------------
    Public Sub Blur()
        Dim i As Integer
        Dim ShadowRound As Integer
        Dim ShadowDepth As Integer
        Dim Col, Row As Integer
        Dim ShadowRec As Integer
        Dim Width As Integer
        Dim fbFile As String
        Dim ShadowColor As String
        Dim ForeColor, BackColor As String
        Dim Sx, Sy, Rx, Ry, Lx, LY As Integer
        Dim myGraphics As Graphics
        Dim Magnification As Double
        Dim MagnificationR As Double
        Dim MagnificationX As Double
        Dim PointX As Integer
        Dim ShadowPoint(40), ShadowPoint2(40) As Integer
        Dim x As Integer
        Dim Start As Integer
        Dim f As Font
        Dim FileName As String
        Dim imgA(10) As Image
        Dim imgB(10) As Image
        Dim j As Integer
        Dim MyCount As Integer
        Dim Fx, FY As Double
        Me.Cursor = Cursors.WaitCursor
        Call KillData()
        ' Enabled after KillData, so only failures from here on are skipped; a CInt on unusable
        ' combo text leaves its variable at 0, which means no shadow and a one-draw outline.
        On Error Resume Next
        ShadowRound = CInt(cmbShadow.Text)
        ShadowDepth = CInt(cmbDepth.Text)
        ' The first Color_Kind entry from 1 to 141 whose name equals the combo text wins; the
        ' matching index is kept rather than a color, and it later indexes sR, sG and sB.
        For Col = 1 To 141
            If cmbSColor.Text = Color_Kind(Col) Then
                ShadowColor = CStr(Col)
                Exit For
            End If
        Next Col
        Width = CInt(cmbWidth.Text)
        If rSel1.Checked = True Then
            fbFile = "AnimeG01.jpg"
        Else
            fbFile = "AnimeG02.jpg"
        End If
        ForeColor = cmbFColor.Text
        BackColor = cmbBColor.Text
        'Gif
        Dim stFile1 As String = txMsg.Text
        ' MsgMacro leaves its result in msgNew, so it must run before msgNew is read as the text
        ' to draw.
        Call MsgMacro(stFile1)
        CQ_DataM = msgNew
        ' The original is opened only for its pixel width. For example, a 1280-pixel-wide image in
        ' a 640-pixel picGif gives a Magnification of 2, so a Gif4x of 100 puts the text at x =
        ' 200.
        Dim sImage As FileStream = New FileStream(DirSlide + fbFile, FileMode.Open, FileAccess.Read)
        GIFOriginal = Image.FromStream(sImage)
        sImage.Close()
        Magnification = GIFOriginal.Width / picGif.Width
        Sx = CInt(Gif4x * Magnification)       '文字位置
        Sy = CInt(Gif4Y * Magnification)
        Dim point1 As New PointF(Sx, Sy)
        'Gif
        For Col = 1 To 141
            If ForeColor = Color_Kind(Col) Then
                txGifFont10.ForeColor = Color_Code(Col)
                Exit For
            End If
        Next Col
        For Col = 1 To 141
            If BackColor = Color_Kind(Col) Then
                txGifFont10.BackColor = Color_Code(Col)
                Exit For
            End If
        Next Col
        'gif
        Dim PWidth1 As Integer = PicRX.Width
        ' Box and image widths are read once, before the loop replaces picGif.Image with each new
        ' frame, so the overlay scale stays tied to the starting image.
        Dim iWidth1 As Integer = PicRX.Image.Width
        Dim PWidth2 As Integer = picGif.Width
        Dim iWidth2 As Integer = picGif.Image.Width
        Dim PWidth3 As Integer = PicLogo.Width
        Dim iWidth3 As Integer = PicLogo.Image.Width
        '-----------------------------背景准备
        For i = 1 To 10
            ' Only the last frame gets time flag 1; it is copied into imgTime at the end of each
            ' pass.
            If i = 10 Then
                stImgTime = 1
            Else
                stImgTime = 0
            End If
            '-----------------------Gif
            ' The image reads its data from the stream for as long as it lives, so the stream is
            ' a copy in memory that stays with it.
            Dim sImage2 As MemoryStream = New MemoryStream(File.ReadAllBytes(DirSlide + fbFile))
            Dim bmSource As Bitmap = Image.FromStream(sImage2)
            ' The factor table rises from 2% at frame 1 to unscaled at frame 10. The early steps
            ' are small, so most of the visible sharpening happens in the last frames.
            Select Case i
                Case 1
                    MagnificationX = 0.02
                    MagnificationR = 1 / MagnificationX
                Case 2
                    MagnificationX = 0.04
                    MagnificationR = 1 / MagnificationX
                Case 3
                    MagnificationX = 0.06
                    MagnificationR = 1 / MagnificationX
                Case 4
                    MagnificationX = 0.08
                    MagnificationR = 1 / MagnificationX
                Case 5
                    MagnificationX = 0.1
                    MagnificationR = 1 / MagnificationX
                Case 6
                    MagnificationX = 0.2
                    MagnificationR = 1 / MagnificationX
                Case 7
                    MagnificationX = 0.3
                    MagnificationR = 1 / MagnificationX
                Case 8
                    MagnificationX = 0.6
                    MagnificationR = 1 / MagnificationX
                Case 9
                    MagnificationX = 0.8
                    MagnificationR = 1 / MagnificationX
                Case 10
                    MagnificationX = 1
                    MagnificationR = 1
            End Select
            ' Shrink, then restore: frame 1 goes through 0.02 and back up by 50, which takes a
            ' 1280-wide image down to about 26 pixels across and back, losing detail. Frame 10
            ' uses 1 and 1.
            imgA(i) = Enlarge(bmSource, MagnificationX)
            imgB(i) = Enlarge(imgA(i), MagnificationR)
            ' Every overlay from here on is drawn onto the restored frame itself.
            myGraphics = Graphics.FromImage(imgB(i))
            If CkRX.Checked = True Then
                Rx = CInt(Gif6x * Magnification)
                Ry = CInt(Gif6Y * Magnification)
                Dim R As New PointF(Rx, Ry)
                ' The inset is scaled so that it fills the same share of the frame as PicRX fills
                ' of picGif. For example, boxes of 160 and 640 with images of 320 and 1280 give
                ' 160/640*1280/320 = 1, so the inset is drawn 320 wide, a quarter of the frame.
                MagnificationX = PWidth1 / PWidth2 * iWidth2 / iWidth1          '放大倍数比例
                Dim imgB62 As Image = Magnify(imgRX, MagnificationX, InterpolationMode.HighQualityBicubic)
                myGraphics.DrawImage(imgB62, R)
                ' A white 2-pixel border is drawn around the inset at its scaled size.
                Dim R1 As New System.Drawing.Pen(Color.White, 2)
                myGraphics.DrawRectangle(R1, Rx, Ry, imgB62.Width, imgB62.Height)
                R1.Dispose()
            End If
            If CkLogo.Checked = True Then
                Lx = CInt(Gif7x * Magnification)
                LY = CInt(Gif7Y * Magnification)
                Dim logo As New PointF(Lx, LY)
                MagnificationX = PWidth3 / PWidth2 * iWidth2 / iWidth3          '放大倍数比例
                Dim imgB64 As Image = Magnify(imgLogo, MagnificationX, InterpolationMode.HighQualityBicubic)
                myGraphics.DrawImage(imgB64, logo)
            End If
            '---------------------------秀文字    
            If ckItalic.Checked = True Then
                ' Face and size come from txGifFont10 and the style from txMsg, with italic added
                ' when the box is ticked.
                f = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
            Else
                f = New Font(txGifFont10.Font, txMsg.Font.Style)
            End If
            ' The shared brush fields are recreated for each frame from the colors set on
            ' txGifFont10 above.
            myBrush = New SolidBrush(txGifFont10.ForeColor)
            myBrushB = New SolidBrush(txGifFont10.BackColor)
            ' Depths 0 to 4 give 10 to 30 shadow layers, within the 40-slot offset arrays. Any
            ' other depth leaves Start at 0, so no layer is drawn.
            Select Case ShadowDepth
                Case 0 : Start = 10
                Case 1 : Start = 15
                Case 2 : Start = 20
                Case 3 : Start = 25
                Case 4 : Start = 30
            End Select
            ' ShadowRound sets the direction of the per-layer x and y offsets: 1 up-left, 2
            ' down-left, 3 up-right, 4 down-right, 5 straight up, 6 straight down. Layer 1 is the
            ' farthest; for example, Start 10 with round 4 puts layer 1 at (10, 10) and layer 10
            ' at (1, 1).
            Select Case ShadowRound
                Case 1
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0 - (Start + 1) + Col
                        ShadowPoint2(Col) = 0 - (Start + 1) + Col
                    Next Col
                Case 2
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0 - (Start + 1) + Col
                        ShadowPoint2(Col) = Start + 1 - Col
                    Next Col
                Case 3
                    For Col = 1 To Start
                        ShadowPoint(Col) = Start + 1 - Col
                        ShadowPoint2(Col) = 0 - (Start + 1) + Col
                    Next Col
                Case 4
                    For Col = 1 To Start
                        ShadowPoint(Col) = Start + 1 - Col
                        ShadowPoint2(Col) = Start + 1 - Col
                    Next Col
                Case 5
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0
                        ShadowPoint2(Col) = 0 - (Start + 1) + Col
                    Next Col
                Case 6
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0
                        ShadowPoint2(Col) = Start + 1 - Col
                    Next Col
            End Select
            ' A round of 0 skips the shadow entirely, leaving only the outline and the text.
            If ShadowRound > 0 Then
                For Row = 1 To Start
                    Select Case ShadowDepth
                        Case 0
                            ' Each channel moves from the shadow color toward 255 by 1/Start of
                            ' the gap per layer, with the divisor matching Start. For a channel of
                            ' 0 at Start 10, layer 1 is 0, layer 2 is 25.5 and layer 10 is 229.5
                            ' before the Integer conversion, so the farthest layer is the
                            ' strongest.
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 10) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 10) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 10) * (Row - 1)))
                        Case 1
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 15) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 15) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 15) * (Row - 1)))
                        Case 2
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 20) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 20) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 20) * (Row - 1)))
                        Case 3
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 25) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 25) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 25) * (Row - 1)))
                        Case 4
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 30) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 30) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 30) * (Row - 1)))
                    End Select
                Next Row
                ' Layers are drawn farthest first, each over the previous one, with brush k paired
                ' with offset k.
                For Col = 1 To Start
                    myGraphics.DrawString(CQ_DataM, f, myBrush2x(Col), Sx + ShadowPoint(Col), Sy + ShadowPoint2(Col))
                Next Col
            End If
            ' Outline: the text is drawn in the back color at every integer offset in a square of
            ' side 2*Width+1. For example, Width 2 gives 25 draws, and Width 0 gives a single draw
            ' under the text.
            For x = -Width To Width
                For Col = -Width To Width
                    myGraphics.DrawString(CQ_DataM, f, myBrushB, Sx + x, Sy + Col)
                Next Col
            Next x
            ' The foreground is drawn last, so it sits on top of the outline and the shadow.
            myGraphics.DrawString(CQ_DataM, f, myBrush, point1)
            ' Str puts a leading space before a positive number and Trim strips it, so frame 3 is
            ' saved as AnimeData3.jpg.
            FileName = DirGifData + "AnimeData" + Trim(Str(i)) + ".jpg"
            picGif.Image = imgB(i)
            picGif.Image.Save(FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            picGif.Refresh()
            myGraphics.Dispose()
            f.Dispose()
            ' Here imgShow keeps the drawn bitmap itself, not the saved JPEG.
            imgShow(i) = imgB(i)
            If stImgTime = 1 Then imgTime(i) = 1 Else imgTime(i) = 0
            ' Blur adds no offset, so both shift entries for each frame are 0.
            ShiftX(i) = 0
            ShiftY(i) = 0
        Next i
        ' The sequence length is fixed at ten frames and shown in Label9.
        MaxSlideCount = 10
        Label9.Text = CStr(MaxSlideCount)
        Me.Cursor = Cursors.Default
    End Sub
    '-------------------------------------------------
    Public Sub EnLargeImg()
        ' Builds ten frames in which a sharp copy of the background grows from 10% to 100% over a
        ' coarse 2%-then-50x backdrop, from the anchor in cmbDirect. Frames 2 to 10 are cropped to
        ' the sharp copy's rectangle, so each saved frame is the size of that copy, while frame 1
        ' keeps the whole coarse backdrop.
        Dim i, Col, Row As Integer
        Dim ShadowRound As Integer
        Dim ShadowDepth As Integer
        Dim ShadowRec As Integer
        Dim Width As Integer
        Dim fbFile As String
        ' Here the shadow color index is kept as an Integer rather than a String, and it feeds sR,
        ' sG and sB the same way.
        Dim ShadowColor As Integer
        Dim ForeColor, BackColor As String
        Dim Sx, Sy, Rx, Ry, Lx, LY As Integer
        Dim MoveX, MoveY As Integer
        Dim myGraphics As Graphics
        Dim Magnification As Double
        Dim MagnificationR As Double
        Dim MagnificationX As Double
        Dim PointX As Integer
        Dim ShadowPoint(40), ShadowPoint2(40) As Integer
        Dim x As Integer
        Dim Start As Integer
        Dim f As Font
        Dim ImgFile As String
        Dim imgB As Image
        Dim imgDirect As Image
        Dim imgShift As Image
        Dim BMPWidth As Integer
        Dim BMPHeight As Integer
        Dim Width4X As Integer
        Dim Height4X As Integer
        Dim fw As Double
        Dim MyCount As Integer
        Dim pbWidth1 As Integer
        Dim pbWidth2 As Integer
        Dim pbWidth3 As Integer
        Dim iWidth1 As Integer
        Dim iWidth2 As Integer
        Dim iWidth3 As Integer
        Dim FY As Double
        Dim bmsource As Bitmap
        Dim MTime As Integer
        '------------------
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Call KillData()
        ShadowRound = CInt(cmbShadow.Text)
        ShadowDepth = CInt(cmbDepth.Text)
        For Col = 1 To 141
            If cmbSColor.Text = Color_Kind(Col) Then
                ShadowColor = Col
                Exit For
            End If
        Next Col
        ForeColor = cmbFColor.Text
        BackColor = cmbBColor.Text
        For i = 1 To 141
            If ForeColor = Color_Kind(i) Then
                txGifFont10.ForeColor = Color_Code(i)
                Exit For
            End If
        Next i
        For i = 1 To 141
            If BackColor = Color_Kind(i) Then
                txGifFont10.BackColor = Color_Code(i)
                Exit For
            End If
        Next i
        Width = CInt(cmbWidth.Text)
        If rSel1.Checked = True Then
            fbFile = "AnimeG01.jpg"
        Else
            fbFile = "AnimeG02.jpg"
        End If
        Dim stFile As String = txMsg.Text
        Call MsgMacro(stFile)
        CQ_DataM = msgNew
        Dim sImage2 As FileStream = New FileStream(DirSlide + fbFile, FileMode.Open, FileAccess.Read)
        GIFOriginal = Image.FromStream(sImage2)
        sImage2.Close()
        Magnification = GIFOriginal.Width / picGif.Width
        Sx = CInt(Gif4x * Magnification)       '文字位置
        Sy = CInt(Gif4Y * Magnification)
        Dim point1 As New PointF(Sx, Sy)
        '-------------------------------位移
        Dim sImage3 As MemoryStream = New MemoryStream(File.ReadAllBytes(DirSlide + fbFile))
        ' Loaded once as the source of each frame's backdrop; the backdrop is rebuilt from it
        ' every frame because the previous one has been drawn on.
        imgShift = Image.FromStream(sImage3)
        '---------------
        pbWidth1 = PicRX.Width
        iWidth1 = PicRX.Image.Width
        pbWidth2 = picGif.Width
        iWidth2 = picGif.Image.Width
        pbWidth3 = PicLogo.Width
        iWidth3 = PicLogo.Image.Width
        '------------------------------------Direction
        For i = 1 To 10
            If i = 10 Then
                stImgTime = 1
            Else
                stImgTime = 0
            End If
            '-----------------------Gif
            Dim sImage1 As MemoryStream = New MemoryStream(File.ReadAllBytes(DirSlide + fbFile))
            ' A fresh copy is loaded for each frame as the source of the sharp, growing image.
            imgPaste = Image.FromStream(sImage1)           '重新装载---
            MagnificationX = 0.02
            MagnificationR = 1 / MagnificationX
            imgDirect = Enlarge(imgShift, MagnificationX)           '2%
            bmsource = Enlarge(imgDirect, MagnificationR)         '50倍放大
            '-----------------------Gif
            MagnificationX = 0.1 * i
            MagnificationR = 1 / MagnificationX
            ' The sharp copy is scaled by 0.1*i, from 10% at frame 1 to full size at frame 10.
            imgB = Enlarge(imgPaste, MagnificationX)
            myGraphics = Graphics.FromImage(bmsource)
            Direction = CInt(Val(cmbDirect.Text))       '決定位移方向
            ' The copy is i tenths of the backdrop, so the leftover width - width*i/10 goes
            ' entirely to one side or half to each. A 1280 width at frame 3 leaves 896, or 448
            ' each side when centered. Every case gives 0 at frame 10, and a value outside 0 to 8
            ' keeps the previous offsets.
            Select Case Direction
                Case 0  '置中
                    MoveX = (bmsource.Width - ((bmsource.Width / 10) * i)) / 2
                    MoveY = (bmsource.Height - ((bmsource.Height / 10) * i)) / 2
                ' Both offsets at 0 pin the copy to the top-left corner.
                Case 1  '左
                    MoveX = 0
                    MoveY = 0
                Case 2  '左下
                    MoveX = 0
                    MoveY = bmsource.Height - ((bmsource.Height / 10) * i)
                Case 3  '右上
                    MoveX = bmsource.Width - ((bmsource.Width / 10) * i)
                    MoveY = 0
                Case 4  '右下
                    MoveX = bmsource.Width - ((bmsource.Width / 10) * i)
                    MoveY = bmsource.Height - ((bmsource.Height / 10) * i)
                Case 5  '上
                    MoveX = (bmsource.Width - ((bmsource.Width / 10) * i)) / 2
                    MoveY = 0
                Case 6  '下
                    MoveX = (bmsource.Width - ((bmsource.Width / 10) * i)) / 2
                    MoveY = bmsource.Height - ((bmsource.Height / 10) * i)
                Case 7  '左中
                    MoveX = 0
                    MoveY = (bmsource.Height - ((bmsource.Height / 10) * i)) / 2
                Case 8  '右中
                    MoveX = bmsource.Width - ((bmsource.Width / 10) * i)
                    MoveY = (bmsource.Height - ((bmsource.Height / 10) * i)) / 2
            End Select
            ' Frame i's offset goes to index i-1. The ShiftX(i) = 0 at the end of each pass is
            ' overwritten by the next frame, so after the loop indexes 0 to 9 hold frames 1 to 10
            ' and index 10 is 0.
            ShiftX(i - 1) = MoveX '記錄
            ShiftY(i - 1) = MoveY '記錄
            Dim point5 As New PointF(MoveX, MoveY)
            myGraphics.DrawImage(imgB, point5)
            ' The inset, logo and text are drawn on the full backdrop at full-frame positions, so
            ' the crop below keeps only the parts that fall inside the sharp copy's rectangle.
            If CkRX.Checked = True Then
                Rx = CInt(Gif6x * Magnification)
                Ry = CInt(Gif6Y * Magnification)
                Dim R1 As New PointF(Rx, Ry)
                ' Same inset scale rule as in Blur, using widths captured before the loop replaced
                ' picGif.Image.
                MagnificationX = pbWidth1 / pbWidth2 * iWidth2 / iWidth1          '放大倍数比例
                Dim imgB6 As Image = Magnify(imgRX, MagnificationX, InterpolationMode.HighQualityBicubic)
                myGraphics.DrawImage(imgB6, R1)
                Dim R2 = New System.Drawing.Pen(Color.White, 2)
                myGraphics.DrawRectangle(R2, Rx, Ry, imgB6.Width, imgB6.Height)
                R2.Dispose()
            End If
            If CkLogo.Checked = True Then
                Lx = CInt(Gif7x * Magnification)
                LY = CInt(Gif7Y * Magnification)
                Dim logo1 As New PointF(Lx, LY)
                MagnificationX = pbWidth3 / pbWidth2 * iWidth2 / iWidth3          '放大倍数比例
                Dim imgB7 As Image = Magnify(imgLogo, MagnificationX, InterpolationMode.HighQualityBicubic)
                myGraphics.DrawImage(imgB7, logo1)
            End If
            '---------------------------秀文字    
            If ckItalic.Checked = True Then
                f = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
            Else
                f = New Font(txGifFont10.Font, txMsg.Font.Style)
            End If
            myBrush = New SolidBrush(txGifFont10.ForeColor)
            myBrushB = New SolidBrush(txGifFont10.BackColor)
            Select Case ShadowDepth
                Case 0 : Start = 10
                Case 1 : Start = 15
                Case 2 : Start = 20
                Case 3 : Start = 25
                Case 4 : Start = 30
            End Select
            Select Case ShadowRound
                Case 1
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0 - (Start + 1) + Col
                        ShadowPoint2(Col) = 0 - (Start + 1) + Col
                    Next Col
                Case 2
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0 - (Start + 1) + Col
                        ShadowPoint2(Col) = Start + 1 - Col
                    Next Col
                Case 3
                    For Col = 1 To Start
                        ShadowPoint(Col) = Start + 1 - Col
                        ShadowPoint2(Col) = 0 - (Start + 1) + Col
                    Next Col
                Case 4
                    For Col = 1 To Start
                        ShadowPoint(Col) = Start + 1 - Col
                        ShadowPoint2(Col) = Start + 1 - Col
                    Next Col
                Case 5
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0
                        ShadowPoint2(Col) = 0 - (Start + 1) + Col
                    Next Col
                Case 6
                    For Col = 1 To Start
                        ShadowPoint(Col) = 0
                        ShadowPoint2(Col) = Start + 1 - Col
                    Next Col
            End Select
            If ShadowRound > 0 Then
                For Row = 1 To Start
                    Select Case ShadowDepth
                        Case 0
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 10) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 10) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 10) * (Row - 1)))
                        Case 1
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 15) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 15) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 15) * (Row - 1)))
                        Case 2
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 20) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 20) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 20) * (Row - 1)))
                        Case 3
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 25) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 25) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 25) * (Row - 1)))
                        Case 4
                            myBrush2x(Row) = New SolidBrush(Color.FromArgb(&HFF, sR(ShadowColor) + ((255 - sR(ShadowColor)) / 30) * (Row - 1), sG(ShadowColor) + ((255 - sG(ShadowColor)) / 30) * (Row - 1), sB(ShadowColor) + ((255 - sB(ShadowColor)) / 30) * (Row - 1)))
                    End Select
                Next Row
                For Col = 1 To Start
                    myGraphics.DrawString(CQ_DataM, f, myBrush2x(Col), Sx + ShadowPoint(Col), Sy + ShadowPoint2(Col))
                Next Col
            End If
            For x = -Width To Width
                For Col = -Width To Width
                    myGraphics.DrawString(CQ_DataM, f, myBrushB, Sx + x, Sy + Col)
                Next Col
            Next x
            myGraphics.DrawString(CQ_DataM, f, myBrush, point1)
            '----------------------bmsource 縮小
            Dim W As Integer = CInt(bmsource.Width * 0.1 * i)
            Dim H As Integer = CInt(bmsource.Height * 0.1 * i)
            ' The crop matches the sharp copy's own rectangle. For example, a 1280x720 backdrop at
            ' frame 3 in case 4 yields 384x216 taken from (896, 504).
            Dim B As New Bitmap(W, H)
            ' Frame 1 skips the crop and keeps the whole backdrop, so its small copy is shown
            ' against the coarse background.
            If i = 1 Then
                '無須縮小
            Else
                Dim g As Graphics = Graphics.FromImage(B)
                Dim rSource As Rectangle = New Rectangle(MoveX, MoveY, W, H)
                Dim rDest As Rectangle = New Rectangle(0, 0, rSource.Width, rSource.Height)
                g.DrawImage(bmsource, rDest, rSource, GraphicsUnit.Pixel)
                g.Dispose()
            End If
            '------------------------
            ImgFile = DirGifData + "AnimeData" + Trim(Str(i)) + ".jpg"
            ' The image shown and saved is the whole backdrop for frame 1 and the cropped bitmap
            ' for every later frame.
            If i = 1 Then               '無須縮小
                picGif.Image = bmsource
            Else
                picGif.Image = B
            End If
            picGif.Image.Save(ImgFile, System.Drawing.Imaging.ImageFormat.Jpeg)
            picGif.Refresh()
            myGraphics.Dispose()
            f.Dispose()
            ' The saved JPEG is read back through an in-memory copy, so imgShow holds the decoded
            ' file rather than the drawn bitmap, and the file is not held open.
            Dim sImage As MemoryStream = New MemoryStream(File.ReadAllBytes(ImgFile))
            imgCK = Image.FromStream(sImage)
            imgShow(i) = imgCK
            If stImgTime = 1 Then imgTime(i) = 1 Else imgTime(i) = 0
            ' Both shift entries at index i are reset here; the next frame then overwrites index i
            ' with its own offset.
            ShiftX(i) = 0
            ShiftY(i) = 0
        Next i
        ' The frame count is fixed at ten and shown in Label9, the same as in Blur.
        MaxSlideCount = 10                   '第10格
        Label9.Text = CStr(MaxSlideCount)
        Me.Cursor = Cursors.Default
    End Sub
End Class
