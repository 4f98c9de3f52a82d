' Builds the frames of a slide animation. Each pass reloads a background image and can draw one of
' the main form's received photos, centred. It can add a logo, then draws the message with a
' stepped shadow and an outline and saves the frame as a numbered JPEG. Positions kept in
' picture-box units are scaled to image pixels by the ratio of image width to box width. The
' leftmost photo edge found so far carries over between passes, so each cropped frame is at least
' as wide as every earlier photo, and the crop origin goes into ShiftX/ShiftY. Frames, display
' times and the final count are left in imgShow, imgTime and MaxSlideCount.
Imports System.Drawing.Imaging

Partial Public Class frmMakeGIF2
    Inherits System.Windows.Forms.Form

    Private Sub ReceiveAnimeWall()
        Dim I As Integer
        Dim NowHeight As Integer
        Dim CutHeight As Integer
        Dim RxWidth As Integer
        Dim CutWidth As Integer
        Dim NowX As Integer
        Dim NowMsg As String
        Dim NowFColor As String
        Dim NowBColor As String
        Dim NowData As String
        Dim SaveName As String
        Dim NowFont As Font
        Dim GifName As String
        Dim NowGif4x As Integer
        Dim NowGif4Y As Integer
        Dim NowGif6x As Integer
        Dim NowGif7x As Integer
        Dim NowGif6Y As Integer
        Dim NowGif7Y As Integer
        Dim StartWidth As Integer

        Dim iRow As Integer
        Dim iColor As Integer
        Dim Magnification As Double
        Dim ImgMagnification As Double
        Dim Count As Integer
        Dim SYx(40) As Integer
        Dim SYy(40) As Integer


        ' Any runtime error jumps to the next statement, so a failed load, an empty photo box or a
        ' failed save does not end the loop; later steps run with whatever values were left.
        On Error Resume Next

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Call KillData()
        NowMsg = txMsg.Text
        NowFColor = cmbFColor.Text
        NowBColor = cmbBColor.Text
        Call MsgMacro(NowMsg)
        ' The text drawn on every frame is msgNew as MsgMacro leaves it, not the raw box text.
        NowData = msgNew

        '최대 Count 지정 하자
        MaxSlideCount = 6

        ' The colour name is matched against the 141 entries of Color_Kind; if nothing matches,
        ' txGifFont10 keeps its current colour.
        For iRow = 1 To 141
            If NowFColor = Color_Kind(iRow) Then
                txGifFont10.ForeColor = Color_Code(iRow)
                Exit For
            End If
        Next iRow

        For iRow = 1 To 141
            If NowBColor = Color_Kind(iRow) Then
                txGifFont10.BackColor = Color_Code(iRow)
                Exit For
            End If
        Next iRow


        GifName = "Frame.jpg"

        '화면에 Gif를 Setting
        If System.IO.File.Exists(MyPathImg & GifName) = False Then
            ' Without the background file no frame is made, and the label shows the preset count
            ' of 6.
            GoTo SkipNext
        End If

        Call LoadGif(MyPathImg & GifName)
        GIFImg = GIFOriginal
        picGif.Image = GIFImg
        ' Ratio of image pixels to box pixels: a 1920-wide image in a 480-wide box gives 4, so a
        ' text position Gif4x of 50 becomes 200.
        Magnification = GIFOriginal.Width / picGif.Width

        NowGif4x = Gif4x * Magnification
        NowGif4Y = Gif4Y * Magnification

        '첫번째 좌표를 구한다
        NowX = GIFImg.Width

        Dim myPoint As New System.Drawing.PointF(NowGif4x, NowGif4Y)

        CutWidth = 0
        If ckItalic.Checked Then
            NowFont = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
        Else
            NowFont = New Font(txGifFont10.Font, txMsg.Font.Style)
        End If
        myBrush = New SolidBrush(txGifFont10.ForeColor)
        myBrushB = New SolidBrush(txGifFont10.BackColor)

        ' The end bound is evaluated once, so reassigning MaxSlideCount inside the loop does not
        ' change the seven passes, I = 0 to 6.
        For I = 0 To MaxSlideCount

            '기존 Gif 파일을 다시 Display
            Call LoadGif(MyPathImg & GifName)
            GIFImg = GIFOriginal
            picGif.Image = GIFImg
            Dim g As Graphics = Graphics.FromImage(GIFImg)

            '사진 Setting
            If CkRX.Checked And I > 0 Then
                Select Case I
                    Case 1 : If frmMain.picRX0.Image IsNot Nothing Then imgRxTemp = frmMain.picRX0.Image : PicRX.Image = imgRxTemp : PicRX.Visible = True : imgRX = PicRX.Image
                    Case 2 : If frmMain.picRX1.Image IsNot Nothing Then imgRxTemp = frmMain.picRX1.Image : PicRX.Image = imgRxTemp : PicRX.Visible = True : imgRX = PicRX.Image
                    Case 3 : If frmMain.picRX2.Image IsNot Nothing Then imgRxTemp = frmMain.picRX2.Image : PicRX.Image = imgRxTemp : PicRX.Visible = True : imgRX = PicRX.Image
                    Case 4 : If frmMain.picRX3.Image IsNot Nothing Then imgRxTemp = frmMain.picRX3.Image : PicRX.Image = imgRxTemp : PicRX.Visible = True : imgRX = PicRX.Image
                    Case 5 : If frmMain.picRX4.Image IsNot Nothing Then imgRxTemp = frmMain.picRX4.Image : PicRX.Image = imgRxTemp : PicRX.Visible = True : imgRX = PicRX.Image
                    Case 6 : If frmMain.picRX5.Image IsNot Nothing Then imgRxTemp = frmMain.picRX5.Image : PicRX.Image = imgRxTemp : PicRX.Visible = True : imgRX = PicRX.Image
                End Select

                NowGif6x = Gif6x * Magnification
                NowGif6Y = Gif6Y * Magnification

                ' Scale factor that makes the photo's height in image pixels equal PicRX's height
                ' in box pixels times the image-to-box height ratio.
                ImgMagnification = (PicRX.Height / picGif.Height * picGif.Image.Height) / PicRX.Image.Height
                Dim Img_6 As Image = Magnify(imgRX, ImgMagnification, Drawing2D.InterpolationMode.HighQualityBicubic)

                RxWidth = Img_6.Width
                NowHeight = Img_6.Height
                ' The photo is centred horizontally, replacing the x scaled from Gif6x: a
                ' 1000-wide image and a 600-wide photo give 200.
                NowGif6x = (picGif.Image.Width - RxWidth) / 2

                '가운데 정렬 되도록 찾아야 한다
                If NowX > NowGif6x Then
                    ' NowX keeps the smallest left edge so far, starting at the image width.
                    ' Photos 600, 800 and 400 wide on a 1000-wide image give 200, 100, then still
                    ' 100.
                    NowX = NowGif6x
                End If

                Dim myPoint2 As New System.Drawing.PointF(NowGif6x, NowGif6Y)
                g.DrawImage(Img_6, myPoint2)

                Dim Pen As New Pen(System.Drawing.Color.White, 2)
                ' A 2-pixel white frame is drawn around the photo at its scaled size.
                g.DrawRectangle(Pen, NowGif6x, NowGif6Y, RxWidth, NowHeight)
                Pen.Dispose()
            End If

            ' Frame 0, and every frame when no photo is drawn, is saved uncropped, so its shift is
            ' zero. The other frames record the crop origin.
            If I = 0 Or Not CkRX.Checked Then
                ShiftX(I) = 0
                ShiftY(I) = 0
            Else
                ShiftX(I) = NowX
                ShiftY(I) = NowGif6Y
            End If

            '로고 Setting
            If CkLogo.Checked Then

                NowGif7x = Gif7x * Magnification
                NowGif7Y = Gif7Y * Magnification

                Dim myPoint1 As New System.Drawing.PointF(NowGif7x, NowGif7Y)
                ' The logo is scaled by width: the image-to-box width ratio times PicLogo's box
                ' width, divided by the logo's own width.
                ImgMagnification = (PicLogo.Width / picGif.Width * picGif.Image.Width) / PicLogo.Image.Width
                Dim imgLogo0 As Image = Magnify(imgLogo, ImgMagnification, Drawing2D.InterpolationMode.HighQualityBicubic)
                g.DrawImage(imgLogo0, myPoint1)
            End If


            If I >= 0 Then
                CQ_DataM = NowData
                CheckWidth3(CQ_DataM)
                If I = 1 Then
                    StartWidth = NowWidth
                End If


                ' Depth setting 0 to 4 gives 10 to 30 shadow copies. Any other value leaves Count
                ' unchanged, which is 0 on the first pass, so no shadow is drawn.
                Select Case stShadowD21
                    Case 0 : Count = 10
                    Case 1 : Count = 15
                    Case 2 : Count = 20
                    Case 3 : Count = 25
                    Case 4 : Count = 30
                End Select

                If stShadow21 > 0 Then
                    ' Direction 1 to 6 sets per-copy offsets. With Count 10, case 1 runs x and y
                    ' from -10 up to -1 (up-left), 4 runs them from +10 down to +1 (down-right),
                    ' and 5 and 6 move only vertically. SYx/SYy hold up to 40 entries, enough for
                    ' 30.
                    Select Case stShadow21
                        Case 1
                            For iRow = 1 To Count
                                SYx(iRow) = (Count + 1) * -1 + iRow
                                SYy(iRow) = (Count + 1) * -1 + iRow
                            Next
                        Case 2
                            For iRow = 1 To Count
                                SYx(iRow) = (Count + 1) * -1 + iRow
                                SYy(iRow) = (Count + 1) - iRow
                            Next
                        Case 3
                            For iRow = 1 To Count
                                SYx(iRow) = (Count + 1) - iRow
                                SYy(iRow) = (Count + 1) * -1 + iRow
                            Next
                        Case 4
                            For iRow = 1 To Count
                                SYx(iRow) = (Count + 1) - iRow
                                SYy(iRow) = (Count + 1) - iRow
                            Next
                        Case 5
                            For iRow = 1 To Count
                                SYx(iRow) = 0
                                SYy(iRow) = (Count + 1) * -1 + iRow
                            Next
                        Case 6
                            For iRow = 1 To Count
                                SYx(iRow) = 0
                                SYy(iRow) = (Count + 1) - iRow
                            Next
                    End Select


                    ' Each copy blends the shadow colour toward white in Count steps. A red
                    ' component of 0 with Count 10 gives 0 for copy 1 and about 230 for copy 10.
                    For iRow = 1 To Count
                        Select Case stShadowD21
                            Case 0 : myBrush2x(iRow) = New SolidBrush(Color.FromArgb(255, sR(stShadowC21) + ((255 - sR(stShadowC21)) / 10) * (iRow - 1), sG(stShadowC21) + ((255 - sG(stShadowC21)) / 10) * (iRow - 1), sB(stShadowC21) + ((255 - sB(stShadowC21)) / 10) * (iRow - 1)))
                            Case 1 : myBrush2x(iRow) = New SolidBrush(Color.FromArgb(255, sR(stShadowC21) + ((255 - sR(stShadowC21)) / 15) * (iRow - 1), sG(stShadowC21) + ((255 - sG(stShadowC21)) / 15) * (iRow - 1), sB(stShadowC21) + ((255 - sB(stShadowC21)) / 15) * (iRow - 1)))
                            Case 2 : myBrush2x(iRow) = New SolidBrush(Color.FromArgb(255, sR(stShadowC21) + ((255 - sR(stShadowC21)) / 20) * (iRow - 1), sG(stShadowC21) + ((255 - sG(stShadowC21)) / 20) * (iRow - 1), sB(stShadowC21) + ((255 - sB(stShadowC21)) / 20) * (iRow - 1)))
                            Case 3 : myBrush2x(iRow) = New SolidBrush(Color.FromArgb(255, sR(stShadowC21) + ((255 - sR(stShadowC21)) / 25) * (iRow - 1), sG(stShadowC21) + ((255 - sG(stShadowC21)) / 25) * (iRow - 1), sB(stShadowC21) + ((255 - sB(stShadowC21)) / 25) * (iRow - 1)))
                            Case 4 : myBrush2x(iRow) = New SolidBrush(Color.FromArgb(255, sR(stShadowC21) + ((255 - sR(stShadowC21)) / 30) * (iRow - 1), sG(stShadowC21) + ((255 - sG(stShadowC21)) / 30) * (iRow - 1), sB(stShadowC21) + ((255 - sB(stShadowC21)) / 30) * (iRow - 1)))
                        End Select
                    Next
                    For iRow = 1 To Count
                        ' The farthest, darkest copy is drawn first and nearer, lighter copies are
                        ' painted over it, so the shadow fades toward the text.
                        g.DrawString(CQ_DataM, NowFont, myBrush2x(iRow), CSng(NowGif4x + SYx(iRow)), CSng(NowGif4Y + SYy(iRow)))
                    Next iRow
                End If

                ' Drawing the text in the background colour at every offset in a square of radius
                ' MsgWidth21 makes an outline. Radius 2 means 25 draws, and radius 0 means one
                ' draw under the text.
                For iRow = -MsgWidth21 To MsgWidth21
                    For iColor = -MsgWidth21 To MsgWidth21
                        g.DrawString(CQ_DataM, NowFont, myBrushB, CSng(NowGif4x + iRow), CSng(NowGif4Y + iColor))
                    Next iColor
                Next iRow


                ' The foreground text goes on top at the unshifted position.
                g.DrawString(CQ_DataM, NowFont, myBrush, myPoint)
            Else
                Dim myImgPoint As New System.Drawing.PointF(0, GIFImg.Height)
                g.DrawString(".", NowFont, myBrush, myImgPoint)
            End If

            imgShow(I + 1) = GIFImg

            ' Only a frame with a photo is cropped to it.
            If I > 0 And CkRX.Checked Then
                CutHeight = NowHeight
                ' The crop is symmetric about the centre: the image width minus twice the leftmost
                ' edge. A 1000 width with NowX 100 gives 800, and the height is this frame's photo
                ' height.
                CutWidth = GIFImg.Width - NowX * 2
                Dim CutBitmap As New Bitmap(CutWidth, CutHeight)
                Dim CutGraphics As Graphics = Graphics.FromImage(CutBitmap)

                Dim rect As Rectangle = New Rectangle(NowX, NowGif6Y, CutWidth, CutHeight)

                Dim destrect As Rectangle = New Rectangle(0, 0, rect.Width, rect.Height)
                CutGraphics.DrawImage(GIFImg, destrect, rect, GraphicsUnit.Pixel)
                CutGraphics.Dispose()

                picGif.Image = GIFImg
                ' Str gives positive numbers a leading space, which Trim removes, so the files are
                ' AnimeData1.jpg to AnimeData7.jpg.
                SaveName = DirGifData + "AnimeData" + Trim(Str(I + 1)) + ".jpg"
                CutBitmap.Save(SaveName, ImageFormat.Jpeg)
                CutBitmap.Dispose()
                picGif.Refresh()
            Else
                picGif.Image = GIFImg
                SaveName = DirGifData + "AnimeData" + Trim(Str(I + 1)) + ".jpg"
                GIFImg.Save(SaveName, ImageFormat.Jpeg)
                picGif.Refresh()
            End If

            ' Every frame gets a display time of 1.
            imgTime(I + 1) = 1
            picGif.Refresh()
            g.Dispose()
            ' After the last pass this leaves MaxSlideCount at 7, the number of frames written.
            MaxSlideCount = I + 1
        Next I

SkipNext:
        Label9.Text = MaxSlideCount
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub


End Class
