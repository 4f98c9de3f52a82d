' MakeMsgAnime builds a typewriter-style sequence of JPEG frames. It loads one of two background
' pictures, optionally stamps a scaled RX image and logo on it, then draws the macro-expanded
' message one more character per frame. Each frame gets layered shadow copies, a
' background-colored outline and the foreground text, and is saved as AnimeData{n}.jpg under
' DirGifData. All frames are drawn onto the same GIFImg, so each frame builds on the one before.
' MsgMacro must fill msgNew and LoadGif must set GIFOriginal before drawing starts. The crop size
' comes from NowWidth and NowHeight as they stand after CheckWidth3 runs on the current prefix.
Partial Public Class frmMakeGIF2
    Inherits System.Windows.Forms.Form

    '**************************
    '*** アニメ・GIF作成    ***
    '**************************

    Friend WithEvents picGif As System.Windows.Forms.PictureBox
    Friend WithEvents txMsg As System.Windows.Forms.TextBox
    Friend WithEvents cmbFColor As System.Windows.Forms.ComboBox
    Friend WithEvents ckItalic As System.Windows.Forms.CheckBox
    Friend WithEvents cmbShadow As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBColor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWidth As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDepth As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbSColor As System.Windows.Forms.ComboBox
    Friend WithEvents txGifFont10 As System.Windows.Forms.TextBox
    Friend WithEvents rSel1 As System.Windows.Forms.RadioButton
    Friend WithEvents CkRX As System.Windows.Forms.CheckBox
    Friend WithEvents CkLogo As System.Windows.Forms.CheckBox
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PicRX As System.Windows.Forms.PictureBox

    Private GIFImg As Image
    Private GIFOriginal As Image

    Private imgRX As Image
    Private imgLogo As Image

    Private NowWidth As Integer
    Private NowHeight As Integer

    Private Sub MakeMsgAnime()
        ' Any failing statement is skipped and execution continues. Non-numeric combo text leaves
        ' its Integer at 0, and the frames are simply not produced, with no message shown.
        On Error Resume Next

        Dim i As Integer, ii, j As Integer, hh As Integer
        Dim strFileName As String, strFGName As String
        Dim strBGName As String, strMsg As String
        Dim ix As Integer, iy As Integer, posX As Integer, posY As Integer
        Dim ReduceRate As Double
        Dim wkSlideShadow As Integer, wkSlideDepth As Integer
        Dim wkShadowWidth As Integer, wkShadowKind As String
        Dim wx As Integer
        Dim wf As System.Drawing.Font
        Dim MsgCount As Integer
        Dim macroMsg As String
        Dim wstr As String

        ' Each index 1..hh holds one shadow layer's offset; hh is at most 30, so it stays within
        ' the 0..40 bounds.
        Dim cX(40) As Integer, cY(40) As Integer 'サイズシフト

        Cursor = Cursors.WaitCursor
        KillData()

        '初期セット
        On Error Resume Next
        wkSlideShadow = CInt(cmbShadow.Text)
        wkSlideDepth = CInt(cmbDepth.Text)
        ' The shadow color name is matched by a linear scan of Color_Kind 1..141. The matching
        ' index, not a color, is kept and later used to index sR, sG and sB; if no name matches,
        ' nothing is assigned.
        For j = 1 To 141
            If cmbSColor.Text = Color_Kind(j) Then
                wkShadowKind = j
                Exit For
            End If
        Next j
        wkShadowWidth = CInt(cmbWidth.Text)

        If rSel1.Checked = True Then
            strFileName = "AnimeG01.jpg"
        Else
            strFileName = "AnimeG02.jpg"
        End If

        strFGName = cmbFColor.Text '前景色
        strBGName = cmbBColor.Text 'カーテン色
        strMsg = txMsg.Text 'メッセージ

        'マクロセット
        Call MsgMacro(strMsg)
        ' Frames come from the macro-expanded text in msgNew, not the raw txMsg text. There is one
        ' frame per character, so a 12-character expansion gives 12 frames and MaxSlideCount 12.
        macroMsg = msgNew 'マクロに従う。
        MsgCount = Len(msgNew)
        MaxSlideCount = MsgCount '一応ここが基本。

        '前景色
        For i = 1 To 141
            ' The chosen colors are stored on txGifFont10's ForeColor and BackColor, which later
            ' supply the text and outline brushes. An unmatched name leaves the previous color in
            ' place.
            If strFGName = Color_Kind(i) Then
                txGifFont10.ForeColor = Color_Code(i) '文字色
                Exit For
            End If
        Next i
        '背景色
        For i = 1 To 141
            If strBGName = Color_Kind(i) Then
                txGifFont10.BackColor = Color_Code(i) '文字色
                Exit For
            End If
        Next i

        'クイックメイク
        If System.IO.File.Exists(DirSlide + strFileName) = True Then

            Call LoadGif(DirSlide + strFileName)
            ' This assigns the same Image object, not a copy, so everything drawn onto GIFImg also
            ' changes GIFOriginal.
            GIFImg = GIFOriginal
            picGif.Image = GIFImg
            ' This maps on-screen coordinates to image pixels. An 800-pixel image in a 400-pixel
            ' box gives 2, so screen position 30 becomes pixel 60.
            ReduceRate = GIFOriginal.Width / picGif.Width
            ix = Gif4x * ReduceRate
            iy = Gif4Y * ReduceRate

            'RX(6)ロゴ(7)文字列描画
            Dim PicRXWidth, PicRXImageWidth As Integer
            Dim PicGifWidth As Integer, PicGifImageWidth As Integer
            PicRXWidth = PicRX.Width '1/6
            PicRXImageWidth = PicRX.Image.Width
            PicGifWidth = picGif.Width
            PicGifImageWidth = picGif.Image.Width

            Dim PicLogoWidth, PicLogoImageWidth As Integer
            PicLogoWidth = PicLogo.Width '1/6
            PicLogoImageWidth = PicLogo.Image.Width

            Dim point As New System.Drawing.PointF(CSng(ix), CSng(iy)) '文字列の描画開始位置

            Dim obj As Graphics
            ' One Graphics serves the whole frame loop. Because each longer prefix is drawn over
            ' the shorter one at the same spot, the earlier text is covered. It is disposed after
            ' the loop.
            obj = Graphics.FromImage(GIFImg)

            If CkRX.Checked = True Then

                posX = Gif6x * ReduceRate
                posY = Gif6Y * ReduceRate
                Dim point1 As New System.Drawing.PointF(CSng(posX), CSng(posY)) '文字列の描画開始位置

                ' This keeps the RX image's size relative to the GIF the same as on screen. With
                ' PicRX 100 wide showing 200 pixels and picGif 400 wide showing 800, the rate is
                ' 100/400*800/200 = 1.
                Dim rateRX As Double = PicRXWidth / PicGifWidth * PicGifImageWidth / PicRXImageWidth
                Dim imgRX2x As Image
                imgRX2x = Magnify(imgRX, rateRX, Drawing2D.InterpolationMode.HighQualityBicubic)

                obj.DrawImage(imgRX2x, point1)

                Dim pn1 As New Pen(Color.White, 2)
                ' This draws a 2-pixel white border matching the scaled RX image's size at the
                ' same position.
                obj.DrawRectangle(pn1, posX, posY, imgRX2x.Width, imgRX2x.Height)
                pn1.Dispose()

            End If

            Dim rateLogo As Double
            Dim imgLogo2x As Image
            If CkLogo.Checked = True Then

                posX = Gif7x * ReduceRate
                posY = Gif7Y * ReduceRate
                Dim point2 As New System.Drawing.PointF(CSng(posX), CSng(posY)) '文字列の描画開始位置

                rateLogo = PicLogoWidth / PicGifWidth * PicGifImageWidth / PicLogoImageWidth
                imgLogo2x = Magnify(imgLogo, rateLogo, Drawing2D.InterpolationMode.HighQualityBicubic)
                obj.DrawImage(imgLogo2x, point2)

            End If

            If ckItalic.Checked = True Then
                ' The font face and size come from txGifFont10 and the style from txMsg; italic is
                ' OR'd onto that style when ckItalic is checked.
                wf = New System.Drawing.Font(txGifFont10.Font, txMsg.Font.Style Or Drawing.FontStyle.Italic)
            Else
                'イタリックなしでフォントセット
                wf = New System.Drawing.Font(txGifFont10.Font, txMsg.Font.Style)
            End If

            myBrush = New System.Drawing.SolidBrush(txGifFont10.ForeColor) '文字色
            myBrushB = New System.Drawing.SolidBrush(txGifFont10.BackColor) '枠色

            For ii = 1 To MsgCount

                ' The prefix grows by one character per frame; for "ABC", ii = 2 gives "AB".
                CQ_DataM = macroMsg.Substring(0, ii)

                'サイズチェック、+2を解除
                Call CheckWidth3(CQ_DataM)
                ' This keeps the first character's width, later used as a one-character margin on
                ' the crop.
                If ii = 1 Then wx = NowWidth

                ' The depth setting picks the number of shadow layers: 10, 15, 20, 25 or 30.
                Select Case wkSlideDepth
                    Case Is = 0 '影の奥行(寒色 黒に高速で移行) 3mIn 10 Frame
                        hh = 10
                    Case Is = 1 '影の奥行(中間色 ゆっくり黒に移行) 5mIn 15 Frame
                        hh = 15
                    Case Is = 2 '影の奥行(暖色 ゆっくり黒に移行) 7mIn 20 Frame
                        hh = 20
                    Case Is = 3 '影の奥行(寒色 黒にゆっくり移行) 9mIn 25 Frame
                        hh = 25
                    Case Is = 4 '影の奥行(中間色 黒にゆっくり移行) 11mIn 30 Frame
                        hh = 30
                End Select

                If wkSlideShadow > 0 Then
                    Select Case wkSlideShadow
                        Case Is = 1 '影の種類(左下へ)
                            For i = 1 To hh
                                ' Offsets start hh+1 pixels away and step back toward the text.
                                ' With hh = 10, layer 1 sits at (-10,-10) and layer 10 at (-1,-1).
                                cX(i) = -1 * (hh + 1) + i
                                cY(i) = -1 * (hh + 1) + i
                            Next i

                        Case Is = 2 '影の種類(右下へ)
                            For i = 1 To hh
                                cX(i) = -1 * (hh + 1) + i
                                cY(i) = (hh + 1) - i
                            Next i
                        Case Is = 3 '影の種類(左上へ)
                            For i = 1 To hh
                                cX(i) = (hh + 1) - i
                                cY(i) = -1 * (hh + 1) + i
                            Next i
                        Case Is = 4 '影の種類(右上へ)
                            For i = 1 To hh
                                cX(i) = (hh + 1) - i
                                cY(i) = (hh + 1) - i
                            Next i

                        Case Is = 5 '影の種類(下へ)
                            For i = 1 To hh
                                cX(i) = 0
                                cY(i) = -1 * (hh + 1) + i
                            Next i
                        Case Is = 6 '影の種類(上へ)
                            For i = 1 To hh
                                cX(i) = 0
                                cY(i) = (hh + 1) - i
                            Next i
                    End Select

                    ' Each channel moves from the base toward 255 in hh steps. For base 0 and hh =
                    ' 10, layer 1 is 0 and layer 10 is 0+25.5*9 = 229.5, which converts to 230, so
                    ' layers nearest the text are lightest.
                    For i = 1 To hh 'RGBでグラジエンド
                        Select Case wkSlideDepth
                            Case Is = 0 '影の奥行(寒色 黒に高速で移行) 30 Frame
                                myBrush2x(i) = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(255, _
                                sR(wkShadowKind) + (255 - sR(wkShadowKind)) / 10 * (i - 1), _
                                sG(wkShadowKind) + (255 - sG(wkShadowKind)) / 10 * (i - 1), _
                                sB(wkShadowKind) + (255 - sB(wkShadowKind)) / 10 * (i - 1)))
                            Case Is = 1 '影の奥行(中間色 ゆっくり黒に移行) 45 Frame
                                myBrush2x(i) = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(255, _
                                sR(wkShadowKind) + (255 - sR(wkShadowKind)) / 15 * (i - 1), _
                                sG(wkShadowKind) + (255 - sG(wkShadowKind)) / 15 * (i - 1), _
                                sB(wkShadowKind) + (255 - sB(wkShadowKind)) / 15 * (i - 1)))
                            Case Is = 2 '影の奥行(暖色 ゆっくり黒に移行) 60 Frame
                                myBrush2x(i) = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(255, _
                                sR(wkShadowKind) + (255 - sR(wkShadowKind)) / 20 * (i - 1), _
                                sG(wkShadowKind) + (255 - sG(wkShadowKind)) / 20 * (i - 1), _
                                sB(wkShadowKind) + (255 - sB(wkShadowKind)) / 20 * (i - 1)))
                            Case Is = 3 '影の奥行(寒色 黒にゆっくり移行) 75 Frame
                                myBrush2x(i) = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(255, _
                                sR(wkShadowKind) + (255 - sR(wkShadowKind)) / 25 * (i - 1), _
                                sG(wkShadowKind) + (255 - sG(wkShadowKind)) / 25 * (i - 1), _
                                sB(wkShadowKind) + (255 - sB(wkShadowKind)) / 25 * (i - 1)))
                            Case Is = 4 '影の奥行(中間色 黒にゆっくり移行) 90 Frame
                                myBrush2x(i) = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(255, _
                                sR(wkShadowKind) + (255 - sR(wkShadowKind)) / 30 * (i - 1), _
                                sG(wkShadowKind) + (255 - sG(wkShadowKind)) / 30 * (i - 1), _
                                sB(wkShadowKind) + (255 - sB(wkShadowKind)) / 30 * (i - 1)))
                        End Select
                    Next i
                End If

                ' Layers are painted from farthest (i = 1) to nearest, so each lighter, closer
                ' layer covers part of the darker one behind it.
                For i = 1 To hh '影
                    Call obj.DrawString(CQ_DataM, wf, myBrush2x(i), ix + cX(i), iy + cY(i))
                Next i

                ' This stamps the text at every offset in a square around the origin. Width 2
                ' draws 5 x 5 = 25 copies from -2 to 2, forming the outline.
                For i = -1 * wkShadowWidth To wkShadowWidth '枠
                    For j = -1 * wkShadowWidth To wkShadowWidth
                        Call obj.DrawString(CQ_DataM, wf, myBrushB, ix + i, iy + j)
                    Next j
                Next i

                ' The foreground text goes last, at the unshifted (ix, iy), so it sits on top of
                ' the outline and shadow.
                Call obj.DrawString(CQ_DataM, wf, myBrush, point)

                ' Frame 1 is saved whole. Later frames are cropped from the top-left corner to the
                ' text's right end plus one character width.
                If ii > 1 Then

                    Dim ih As Integer, iw As Integer

                    Select Case stShadow21
                        Case Is = 2, 4, 6 '実際に書かれたフォントの高さが2倍を上限

                            ' For these stShadow21 values the crop height allows for 1.5 times the
                            ' text height and is clamped to the image. With ix = 40, NowWidth =
                            ' 120 and wx = 20, the width is 180 unless the image is narrower.
                            ih = iy + NowHeight * 1.5
                            If ih > GIFImg.Height Then
                                ih = GIFImg.Height
                            End If
                            iw = ix + NowWidth + wx
                            If iw > GIFImg.Width Then
                                iw = GIFImg.Width
                            End If

                        Case Else '実際に書かれたフォントの高さが100%上限

                            ' In this case the height is only iy plus the text height, and only
                            ' the width is clamped.
                            ih = iy + NowHeight
                            iw = ix + NowWidth + wx
                            If iw > GIFImg.Width Then
                                iw = GIFImg.Width
                            End If

                    End Select

                    ' The crop is copied 1:1 from the top-left corner, so the frame keeps the same
                    ' coordinates as the full first frame.
                    Dim NewImg2 As New Bitmap(iw, ih)
                    Dim g2 As Graphics = Graphics.FromImage(NewImg2) '指定したBitmapから Graphicsオブジェクトを作成する

                    Dim getRect2 As New Rectangle(0, 0, iw, ih)  'コピー元
                    Dim copyRect2 As New Rectangle(0, 0, getRect2.Width, getRect2.Height)
                    g2.DrawImage(GIFImg, copyRect2, getRect2, GraphicsUnit.Pixel)
                    g2.Dispose()

                    picGif.Image = GIFImg '描画
                    ' Str puts a leading space before positive numbers, as in " 3", and Trim
                    ' removes it, giving AnimeData3.jpg.
                    wstr = DirGifData + "AnimeData" + Trim(Str(ii)) + ".jpg"
                    NewImg2.Save(wstr, System.Drawing.Imaging.ImageFormat.Jpeg)
                    NewImg2.Dispose()
                    picGif.Refresh()

                Else

                    picGif.Image = GIFImg '描画
                    wstr = DirGifData + "AnimeData" + Trim(Str(ii)) + ".jpg"
                    GIFImg.Save(wstr, System.Drawing.Imaging.ImageFormat.Jpeg)
                    picGif.Refresh()

                End If
                picGif.Refresh()
                ' Only the last frame gets timing value 1; all earlier frames get 0.
                If ii = MsgCount Then
                    imgTime(ii) = 1
                Else
                    imgTime(ii) = 0
                End If
                ' Each frame's shift is reset to zero, so every frame stays in place.
                ShiftX(ii) = 0 'シフト座標ゼロ
                ShiftY(ii) = 0

            Next ii
            obj.Dispose()

        End If

        ' Label9 shows the frame count, taken from the expanded message length.
        Label9.Text = MaxSlideCount

        Me.Cursor = Cursors.Default

    End Sub

End Class
