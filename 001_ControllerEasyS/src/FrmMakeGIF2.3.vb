' Renders a series of JPEG frames in which a message grows from a tiny font to the chosen size
' over a background picture. MakeSizeAnime reads style settings from the form's combos and check
' boxes and computes a text position for each frame in picture-box coordinates. For each frame it
' scales that position by the image-to-box ratio, then draws the optional RX image and logo, a
' stepped shadow, an outline and the text with GDI+. Frames are saved as AnimeData1 to AnimeData16
' under DirGifData, and the last frame is copied to a 17th file. MaxSlideCount, imgTime, ShiftX
' and ShiftY are updated as shared state for the rest of the form.
Imports System.IO

Partial Public Class frmMakeGIF2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-frame text sizes, indexed 1 to stCut. The cases below divide them in place by DXY2, so a
    ''' width of 300 with DXY2 = 2 becomes 150 box pixels.
    ''' </summary>
    Dim newWidth() As Integer
    Dim newHeight() As Integer
    ''' <summary>
    ''' Number of frames; it sets the loop bounds and the size of FmHeight. It must stay at or below
    ''' 30 because KX and KY are declared with upper bound 30.
    ''' </summary>
    Dim stCut As Integer

    ''' <summary>
    ''' cmbFSize.Text is the final point size, which the text reaches only on the last frame;
    ''' cmbFont supplies the family name for every frame.
    ''' </summary>
    Friend WithEvents cmbFSize As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFont As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Builds the whole frame set in one pass; each frame overwrites any AnimeData file of the same
    ''' number.
    ''' </summary>
    Private Sub MakeSizeAnime()

        ' Set before any array that depends on it is sized, so FmHeight gets slots 0 to 16.
        stCut = 16

        Dim bb As Integer
        Dim myFile As String 'ANIFileName
        Dim SaveFile As String
        Dim strFGName As String '文字色
        Dim strBGName As String '縁取色
        Dim MsgN As String
        Dim NewGifImg As Image
        Dim ShadowRound As Integer
        Dim PicLogoWidth As Integer
        Dim moji As Font
        Dim gr1 As Graphics
        Dim i1 As Integer = 0
        Dim i2 As Integer
        Dim i3 As Integer
        Dim PicGifWidth As Integer
        Dim PicGifImageWidth As Integer
        Dim GraphPos1 As PointF
        ' Room for up to 40 shadow layers, though Shift never exceeds 30 below.
        Dim ShiftL(40) As Integer
        Dim ShiftT(40) As Integer
        Dim Shift As Integer
        Dim PicRXWidth As Integer
        Dim PicRXImageWidth As Integer

        Dim FmHeight(stCut) As Single
        Dim KX(30) As Integer
        Dim KY(30) As Integer

        Dim DotPitch As Double
        Dim DXY2 As Double
        Dim DX2 As Double
        Dim PicLogoImageWidth As Integer
        Dim nn2 As Integer
        Dim nn3 As Integer
        Dim nn4 As Integer
        Dim w3 As Integer
        Dim Ftmp As Integer
        Dim ShadowDepth As Integer
        Dim ShadowColor As String
        Dim Gif6X2 As Integer
        Dim Gif6Y2 As Integer
        Dim Gif7X2 As Integer
        Dim Gif7Y2 As Integer
        Dim KXL As Integer
        Dim KYL As Integer
        Dim imgRX2 As Image
        Dim imgLogo2 As Image

        ' Restored at the end; On Error Resume Next lets execution reach that line even when a
        ' step fails.
        Cursor = Cursors.WaitCursor

        KillData()

        ' Any failing statement from here on is skipped silently; for example, non-numeric text in
        ' cmbWidth leaves w3 at 0.
        On Error Resume Next

        ' ShadowRound chooses both where the text is placed and the direction the shadow extends.
        ShadowRound = cmbShadow.Text
        ShadowDepth = cmbDepth.Text

        ' ShadowColor becomes the position of the shadow colour name in Color_Kind and is later
        ' used to index sR, sG and sB.
        For bb = 1 To 141
            If cmbSColor.Text = Color_Kind(bb) Then
                ShadowColor = bb
                Exit For
            End If
        Next

        ' Outline radius in pixels; the outline loop draws (2*w3+1)^2 copies, so 2 gives 25.
        w3 = cmbWidth.Text

        If rSel1.Checked = True Then
            myFile = "AnimeG01.jpg"
        Else
            myFile = "AnimeG02.jpg"
        End If

        strFGName = cmbFColor.Text
        strBGName = cmbBColor.Text
        MsgN = txMsg.Text

        ' The drawn text is whatever MsgMacro leaves in msgNew, not the raw text box contents.
        MsgMacro(MsgN)
        MsgN = msgNew


        MaxSlideCount = stCut


        For bb = 1 To 141
            If strFGName = Color_Kind(bb) Then
                txGifFont10.ForeColor = Color_Code(bb)
                Exit For
            End If
        Next
        For bb = 1 To 141
            If strBGName = Color_Kind(bb) Then
                txGifFont10.BackColor = Color_Code(bb)
                Exit For
            End If
        Next

        Ftmp = cmbFSize.Text
        ' The result is rounded to an Integer; 40/16 = 2.5 rounds to even, giving 2.
        Dim RiseStep As Integer = Ftmp / stCut


        If File.Exists(DirSlide & myFile) Then

            ' Ratio of image pixels to picture-box pixels, recomputed from GIFOriginal when each
            ' frame's base is loaded.
            DXY2 = picGif.Image.Width / picGif.Width

            Select Case ShadowRound
                Case 0, 1

                    '幅チェック
                    CheckWidth(stCut)

                    For bb = 1 To stCut
                        '文字初期表示位置
                        KX(bb) = Gif4x
                        KY(bb) = Gif4Y
                    Next

                Case 2
                    '幅チェック
                    CheckWidth(stCut)
                    For bb = 1 To stCut
                        '縮小率を計算し、幅も縮小
                        newHeight(bb) = newHeight(bb) / DXY2
                        '文字初期表示位置
                        KX(bb) = Gif4x
                        ' The top moves up as the text grows; with Gif4Y = 50, Ftmp = 40 and
                        ' RiseStep = 2, frame 1 sits at 88 and frame 16 at 58.
                        KY(bb) = Gif4Y + Ftmp - RiseStep * bb
                    Next

                Case 3
                    '幅チェック
                    CheckWidth(stCut)
                    For bb = 1 To stCut
                        '縮小率を計算し、幅も縮小
                        newWidth(bb) = newWidth(bb) / DXY2
                        '文字初期表示位置
                        KX(bb) = picGif.Width - Gif4x - newWidth(bb)
                        KY(bb) = Gif4Y
                    Next

                Case 4
                    '幅チェック
                    CheckWidth(stCut)
                    For bb = 1 To stCut
                        '縮小率を計算し、幅も縮小
                        newWidth(bb) = newWidth(bb) / DXY2
                        '文字初期表示位置
                        KX(bb) = picGif.Width - Gif4x - newWidth(bb)
                        KY(bb) = Gif4Y + Ftmp - RiseStep * bb
                    Next

                Case 5
                    '幅チェック
                    CheckWidth(stCut)
                    For bb = 1 To stCut
                        newWidth(bb) = newWidth(bb) / DXY2
                        ' Centers each frame's text horizontally; a 640-wide box with width 200
                        ' gives KX = 220.
                        KX(bb) = (picGif.Width / 2) - (newWidth(bb) / 2)
                        KY(bb) = Gif4Y
                    Next

                Case 6
                    '幅チェック
                    CheckWidth(stCut)
                    For bb = 1 To stCut
                        newWidth(bb) = newWidth(bb) / DXY2
                        KX(bb) = (picGif.Width / 2) - (newWidth(bb) / 2)
                        KY(bb) = Gif4Y + Ftmp - RiseStep * bb
                    Next

            End Select

            PicRXWidth = PicRX.Width
            PicRXImageWidth = PicRX.Image.Width

            PicGifWidth = picGif.Width
            PicGifImageWidth = picGif.Image.Width

            PicLogoWidth = PicLogo.Width
            PicLogoImageWidth = PicLogo.Image.Width

            myBrush = New SolidBrush(txGifFont10.ForeColor)
            myBrushB = New SolidBrush(txGifFont10.BackColor)

            ' Size gained per frame; 40 pt over 16 frames gives 2.5, so FmHeight runs 2.5, 5, ...
            ' up to 40.
            DotPitch = Val(cmbFSize.Text) / stCut

            For i1 = 1 To stCut
                FmHeight(i1) = DotPitch * i1
            Next

            For i3 = 1 To stCut

                CheckWidth4(MsgN, FmHeight(i3))

                ' Reloads a clean background on the first frame, or on every frame when stShadow21
                ' is 0. Otherwise later frames draw over the text of earlier ones on the same
                ' bitmap.
                If i3 = 1 Or stShadow21 = 0 Then

                    LoadGif(DirSlide & myFile)

                    GIFImg = GIFOriginal
                    picGif.Image = GIFImg

                    DXY2 = GIFOriginal.Width / picGif.Width

                    ' The old Graphics is disposed before a new one is bound to the freshly loaded
                    ' image.
                    If Not gr1 Is Nothing Then gr1.Dispose()
                    gr1 = Graphics.FromImage(GIFImg)

                End If

                If CkRX.Checked = True Then
                    Gif6X2 = Gif6X * DXY2
                    Gif6Y2 = Gif6Y * DXY2
                    GraphPos1 = New PointF(Gif6X2, Gif6Y2)
                    ' Keeps the overlay the same fraction of the output as in the preview. It
                    ' combines the preview-box-to-image ratio of the background with the
                    ' image-to-preview ratio of the overlay box.
                    DX2 = PicRXWidth / PicGifWidth * PicGifImageWidth / PicRXImageWidth
                    imgRX2 = Magnify(imgRX, DX2, Drawing2D.InterpolationMode.HighQualityBicubic)
                    gr1.DrawImage(imgRX2, GraphPos1)

                    Dim pen1 As New System.Drawing.Pen(Color.White, 2) 'ペン

                    ' 長方形を描画
                    gr1.DrawRectangle(pen1, Gif6X2, Gif6Y2, imgRX2.Width, imgRX2.Height)
                    pen1.Dispose()
                End If

                If CkLogo.Checked = True Then

                    Gif7X2 = Gif7X * DXY2
                    Gif7Y2 = Gif7Y * DXY2
                    GraphPos1 = New PointF(Gif7X2, Gif7Y2)
                    DX2 = PicLogoWidth / PicGifWidth * PicGifImageWidth / PicLogoImageWidth
                    imgLogo2 = Magnify(imgLogo, DX2, Drawing2D.InterpolationMode.HighQualityBicubic)
                    gr1.DrawImage(imgLogo2, GraphPos1)

                End If

                ' Converts box coordinates to image pixels; KX = 100 with DXY2 = 2 gives 200.
                KXL = KX(i3) * DXY2
                KYL = KY(i3) * DXY2

                'ANIテキスト表示
                GraphPos1 = New PointF(KXL, KYL)

                If ckItalic.Checked = True Then
                    txGifFont10.Font = New Font(cmbFont.Text, FmHeight(i3), txMsg.Font.Style Or FontStyle.Italic)
                Else
                    txGifFont10.Font = New Font(cmbFont.Text, FmHeight(i3), txMsg.Font.Style)
                End If

                If ckItalic.Checked = True Then
                    moji = New Font(txGifFont10.Font, txMsg.Font.Style Or FontStyle.Italic)
                Else
                    moji = New Font(txGifFont10.Font, txMsg.Font.Style)
                End If
                ' Layer count 10, 15, 20, 25 or 30 for depth 0 to 4. Any other depth leaves Shift
                ' at its previous value, which is 0 on the first frame, and then no shadow layers
                ' are drawn.
                Select Case ShadowDepth
                    Case 0
                        Shift = 10
                    Case 1
                        Shift = 15
                    Case 2
                        Shift = 20
                    Case 3
                        Shift = 25
                    Case 4
                        Shift = 30
                End Select
                If ShadowRound > 0 Then

                    Select Case ShadowRound

                        ' Offsets run from -Shift up to -1; with Shift = 10 the first layer sits
                        ' 10 pixels up-left and the last sits 1 pixel away. The other cases flip
                        ' the sign of one or both axes, and cases 5 and 6 are vertical only.
                        Case 1
                            For i2 = 1 To Shift
                                ShiftL(i2) = -(Shift + 1) + i2
                                ShiftT(i2) = -(Shift + 1) + i2
                            Next

                        Case 2
                            For i2 = 1 To Shift
                                ShiftL(i2) = -(Shift + 1) + i2
                                ShiftT(i2) = (Shift + 1) - i2
                            Next

                        Case 3
                            For i2 = 1 To Shift
                                ShiftL(i2) = (Shift + 1) - i2
                                ShiftT(i2) = -(Shift + 1) + i2
                            Next

                        Case 4
                            For i2 = 1 To Shift
                                ShiftL(i2) = (Shift + 1) - i2
                                ShiftT(i2) = (Shift + 1) - i2
                            Next


                            '縦型追加
                        Case 5
                            For i2 = 1 To Shift
                                ShiftL(i2) = 0
                                ShiftT(i2) = -(Shift + 1) + i2
                            Next
                        Case 6
                            For i2 = 1 To Shift
                                ShiftL(i2) = 0
                                ShiftT(i2) = (Shift + 1) - i2
                            Next
                    End Select

                    ' Each layer fades from the shadow colour toward white by (i2-1)/Shift. With
                    ' sR = 0 and Shift = 10, layer 1 has red 0 and layer 10 has 255/10*9 = 229.5,
                    ' which is rounded when passed as an Integer.
                    For i2 = 1 To Shift
                        Select Case ShadowDepth
                            Case 0
                                myBrush2x(i2) = New SolidBrush(Color.FromArgb(255, (sR(ShadowColor) + (255 - sR(ShadowColor)) / 10 * (i2 - 1)), (sG(ShadowColor) + (255 - sG(ShadowColor)) / 10 * (i2 - 1)), (sB(ShadowColor) + (255 - sB(ShadowColor)) / 10 * (i2 - 1))))
                            Case 1
                                myBrush2x(i2) = New SolidBrush(Color.FromArgb(255, (sR(ShadowColor) + (255 - sR(ShadowColor)) / 15 * (i2 - 1)), (sG(ShadowColor) + (255 - sG(ShadowColor)) / 15 * (i2 - 1)), (sB(ShadowColor) + (255 - sB(ShadowColor)) / 15 * (i2 - 1))))
                            Case 2
                                myBrush2x(i2) = New SolidBrush(Color.FromArgb(255, (sR(ShadowColor) + (255 - sR(ShadowColor)) / 20 * (i2 - 1)), (sG(ShadowColor) + (255 - sG(ShadowColor)) / 20 * (i2 - 1)), (sB(ShadowColor) + (255 - sB(ShadowColor)) / 20 * (i2 - 1))))
                            Case 3
                                myBrush2x(i2) = New SolidBrush(Color.FromArgb(255, (sR(ShadowColor) + (255 - sR(ShadowColor)) / 25 * (i2 - 1)), (sG(ShadowColor) + (255 - sG(ShadowColor)) / 25 * (i2 - 1)), (sB(ShadowColor) + (255 - sB(ShadowColor)) / 25 * (i2 - 1))))
                            Case 4
                                myBrush2x(i2) = New SolidBrush(Color.FromArgb(255, (sR(ShadowColor) + (255 - sR(ShadowColor)) / 30 * (i2 - 1)), (sG(ShadowColor) + (255 - sG(ShadowColor)) / 30 * (i2 - 1)), (sB(ShadowColor) + (255 - sB(ShadowColor)) / 30 * (i2 - 1))))
                        End Select
                    Next

                End If

                ' Layers are drawn from farthest to nearest, so the lighter layers near the text
                ' cover the darker ones behind them.
                For i2 = 1 To Shift

                    gr1.DrawString(MsgN, moji, myBrush2x(i2), KXL + ShiftL(i2), KYL + ShiftT(i2))

                Next

                ' The text is stamped in the border colour at every offset in the square, forming
                ' the outline under the final fill.
                For nn2 = -w3 To w3
                    For nn3 = -w3 To w3
                        gr1.DrawString(MsgN, moji, myBrushB, CInt(KXL + nn2), CInt(KYL + nn3))
                    Next
                Next

                ' The foreground text is drawn last so it sits above the shadow and the outline.
                gr1.DrawString(MsgN, moji, myBrush, GraphPos1)

                If i3 > 1 Then

                    Select Case stShadow21

                        Case 2, 4, 6

                            ' Keeps only the area from the top down to below the text. Modes 2, 4
                            ' and 6 allow 1.5 times NowHeight and are clamped to the image height;
                            ' the other modes add NowHeight unclamped.
                            nn4 = KYL + NowHeight * 1.5
                            If nn4 > GIFImg.Height Then
                                nn4 = GIFImg.Height
                            End If

                        Case Else

                            nn4 = KYL + NowHeight

                    End Select


                    ' The cropped copy is what gets saved; GIFImg stays full size for the next
                    ' frame to draw on.
                    NewGifImg = New Bitmap(GIFImg.Width, nn4)
                    Dim g As Graphics = Graphics.FromImage(NewGifImg)

                    '描画元と描画先の範囲を指定する
                    Dim srcRect As New Rectangle(0, 0, GIFImg.Width, nn4)
                    Dim destRect As New Rectangle(0, 0, srcRect.Width, srcRect.Height)
                    g.DrawImage(GIFImg, destRect, srcRect, GraphicsUnit.Pixel)
                    g.Dispose()

                    picGif.Image = GIFImg

                    ' Str puts a leading space before positive numbers, so Trim is needed to give
                    ' names like AnimeData3.jpg.
                    SaveFile = DirGifData & "AnimeData" & Trim(Str(i3)) & ".jpg"
                    NewGifImg.Save(SaveFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                    NewGifImg.Dispose()
                    picGif.Refresh()

                Else

                    ' The first frame is saved uncropped at full image size.
                    picGif.Image = GIFImg

                    SaveFile = DirGifData & "AnimeData" & Trim(Str(i3)) & ".jpg"
                    GIFImg.Save(SaveFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                    picGif.Refresh()

                End If

                ' Frames 1 to 16 get a zero display time and no image offset.
                imgTime(i3) = 0

                '画像座標
                ShiftX(i3) = 0
                ShiftY(i3) = 0

            Next

        End If


        ' Copies the last frame to a 17th slot with imgTime 1, raising MaxSlideCount to 17.
        If File.Exists(DirGifData & "AnimeData" & Trim(Str(stCut)) & ".jpg") Then

            FileCopy(DirGifData & "\AnimeData" & Trim(Str(stCut)) & ".jpg", DirGifData & "AnimeData" & Trim(Str(stCut + 1)) & ".jpg")

            MaxSlideCount = MaxSlideCount + 1
            imgTime(MaxSlideCount) = 1

            ShiftX(MaxSlideCount) = 0
            ShiftY(MaxSlideCount) = 0

        End If

        ' Shows the final frame count, 16 or 17 depending on whether the last frame file exists.
        Label9.Text = MaxSlideCount

        Cursor = Cursors.Default


    End Sub

End Class
