Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every saved setting into the form at start-up. Each settings file is read line by line
    ''' and matched by position, so a value's meaning comes from its line number alone. A missing
    ''' file leaves the affected controls and fields at whatever they held before.
    ''' </summary>
    Private Sub InitSet()
        ' With On Error Resume Next, a statement that throws is skipped and the next one runs. A
        ' failing file or value therefore does not stop the files read after it.
        On Error Resume Next

        ' fs is reused for every file this method reads. Each block opens a new reader into it and
        ' closes that reader before the next file is opened.
        Dim fs As StreamReader = Nothing
        Dim s As String
        ' i has two jobs: it counts positions in the line-based loops, and it is the index of the
        ' colour and image loops further down. Each section sets it afresh before use, so no
        ' section depends on where the previous one left it.
        Dim i As Int32
        ' kind records which init file was opened: 0 for none, 1 for the current file, 2 for the
        ' older file. Both files share one layout, and parsing runs only for 1 or 2.
        Dim kind As Int32 = 0

        ' File.Exists returns False instead of throwing for an empty or malformed path, so a bad
        ' DirInit acts like a missing file and the older file is tried next.
        If File.Exists(Module1.DirInit) Then
            ' Text is decoded with the system default encoding, so these files must be saved in
            ' that same encoding or non-ASCII text such as names and labels may come out garbled.
            fs = New StreamReader(Module1.DirInit, System.Text.Encoding.Default)
            kind = 1
        End If

        ' The older init file is used only when the current one is absent.
        If File.Exists(Module1.DirInitOld) And kind = 0 Then
            ' This runs only when the current file was not found, so when both exist the older
            ' file is never opened and cannot override the current one.
            fs = New StreamReader(Module1.DirInitOld, System.Text.Encoding.Default)
            kind = 2
        End If

        ' i is the 1-based line number within the file. Settings are bound to positions, so
        ' inserting or removing a line shifts every later setting. Positions with no branch here
        ' are still counted and skipped.
        If kind = 1 Or kind = 2 Then
            i = 1
            Do
                ' ReadLine strips the line ending. An empty line gives an empty string rather than
                ' Nothing, so it still counts as a position and feeds the branch for that
                ' position.
                s = fs.ReadLine()

                ' ReadLine returns Nothing at end of file, so a shorter file simply leaves the
                ' later settings untouched.
                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    ' MyCall keeps a copy of the callsign beside the text box. After the loop that
                    ' copy seeds QSLCall, and QSLFont.cfg may replace QSLCall later.
                    txMyCall.Text = s
                    MyCall = s
                End If

                If i = 2 Then
                    ' Val reads the leading number and gives 0 for blank or non-numeric text. Only
                    ' a line starting with 1 sets the flag; anything else clears it. The same rule
                    ' holds for every on/off line below.
                    stLang = If(Val(s) = 1, 1, 0)
                    If Val(s) = 1 Then
                        ckLang.Checked = True
                    Else
                        ckLang.Checked = False
                    End If
                End If

                If i = 3 Then
                    ' EZPix.cfg is read later, and its ninth position also sets cmbFreq. When that
                    ' file has nine or more lines, its text replaces what is set here.
                    cmbFreq.Text = s
                End If

                If i = 4 Then
                    ' Only 1 and 2 are recognised. Any other value leaves both the radio buttons
                    ' and stPGM as they were.
                    Select Case Val(s)
                        ' stPGM takes the same 1 or 2 as the radio button, so the two stay
                        ' matched. Whichever radio button is checked here later decides which
                        ' stored path goes into txLogDir.
                        Case 1
                            rJTDX.Checked = True
                            stPGM = Val(s)
                        Case 2
                            rWSJT.Checked = True
                            stPGM = Val(s)
                    End Select
                End If

                If i = 6 Then
                    ' Only 0 selects FT8; other values leave the radio button alone.
                    If Val(s) = 0 Then
                        rFT8.Checked = True
                    End If
                End If

                If i = 8 Then
                    ' pJTDX and pWSJTX are only stored at this point. After FontRead and GradRead,
                    ' txLogDir is filled from one of them, depending on which program radio button
                    ' ended up checked.
                    Module1.pJTDX = s
                End If

                If i = 9 Then
                    Module1.pWSJTX = s
                End If

                If i = 10 Then
                    ' Stored exactly as read. Nothing here checks that the folder exists, and
                    ' trailing spaces in the file are kept because ReadLine does not trim.
                    Module1.NameFolder = s
                End If

                If i = 11 Then
                    Module1.LogoFolder = s
                End If

                If i = 12 Then
                    ' Positions 12 to 16 go straight into labels and combo boxes as raw text, with
                    ' no parsing.
                    lbLogo1.Text = s
                End If

                If i = 13 Then
                    lbLogo2.Text = s
                End If

                If i = 14 Then
                    lbPicture.Text = s
                End If

                If i = 15 Then
                    cmbSize.Text = s
                End If

                If i = 16 Then
                    cmbHeight.Text = s
                End If

                If i = 17 Then
                    If Val(s) = 1 Then
                        ckExp.Checked = True
                    Else
                        ckExp.Checked = False
                    End If
                End If

                If i = 18 Then
                    If Val(s) = 1 Then
                        ckUTC.Checked = True
                    Else
                        ckUTC.Checked = False
                    End If
                End If

                If i = 20 Then
                    If Val(s) = 1 Then
                        ckUpload.Checked = True
                    Else
                        ckUpload.Checked = False
                    End If
                End If

                If i = 21 Then
                    If Val(s) = 1 Then
                        ckSame.Checked = True
                    Else
                        ckSame.Checked = False
                    End If
                End If

                If i = 22 Then
                    If Val(s) = 1 Then
                        ckRXPop.Checked = True
                    Else
                        ckRXPop.Checked = False
                    End If
                End If

                If i = 23 Then
                    stClose.Text = s
                End If

                If i = 24 Then
                    ' A blank or missing line yields 0 here. The logo size is corrected after the
                    ' loop; the RX size is not.
                    PicLogo.Width = Val(s)
                End If

                If i = 25 Then
                    ' Val returns a Double, which is rounded to the integer size with ties going
                    ' to the even number. For example, "70.5" gives 70 and "70.6" gives 71.
                    PicLogo.Height = Val(s)
                End If

                If i = 26 Then
                    ' These PicRX sizes are provisional. The RX location file is read after this
                    ' loop, and when it has three or four lines it sets the width and height
                    ' again.
                    PicRX.Width = Val(s)
                End If

                If i = 27 Then
                    PicRX.Height = Val(s)
                End If

                If i = 28 Then
                    If Val(s) = 1 Then
                        ckPeanut.Checked = True
                    Else
                        ckPeanut.Checked = False
                    End If
                End If

                If i = 29 Then
                    If Val(s) = 1 Then
                        ckDigiSIteSize.Checked = True
                    Else
                        ckDigiSIteSize.Checked = False
                    End If
                End If

                If i = 31 Then
                    cmbTiming.Text = s
                End If

                If i = 32 Then
                    If Val(s) = 1 Then
                        ckNone.Checked = True
                    Else
                        ckNone.Checked = False
                    End If
                End If

                If i = 33 Then
                    If Val(s) = 1 Then
                        ckMax.Checked = True
                    Else
                        ckMax.Checked = False
                    End If
                End If

                If i = 34 Then
                    txMax.Text = s
                End If

                If i = 37 Then
                    If Val(s) = 1 Then
                        ckMove.Checked = True
                    Else
                        ckMove.Checked = False
                    End If
                End If

                If i = 39 Then
                    ' Logo1X and Logo1Y hold whatever number the line starts with. A blank line
                    ' gives 0, and no minimum is applied to them afterwards.
                    Module1.Logo1X = Val(s)
                End If

                If i = 40 Then
                    Module1.Logo1Y = Val(s)
                End If

                If i = 41 Then
                    ' Kept as raw text. No check on the path or file is made here.
                    PictureOriginal = s
                End If

                If i = 42 Then
                    If Val(s) = 1 Then
                        ckTXPop.Checked = True
                    Else
                        ckTXPop.Checked = False
                    End If
                End If

                If i = 44 Then
                    If Val(s) = 1 Then
                        ckRecHTML.Checked = True
                    Else
                        ckRecHTML.Checked = False
                    End If
                End If

                If i = 45 Then
                    ' Stored as read, like the other path settings in this file.
                    Module1.PSK_Path = s
                End If

                If i = 46 Then
                    If Val(s) = 1 Then
                        ckReport.Checked = True
                    Else
                        ckReport.Checked = False
                    End If
                End If

                If i = 47 Then
                    If Val(s) = 1 Then
                        ckStart.Checked = True
                    Else
                        ckStart.Checked = False
                    End If
                End If

                ' stSendHTML mirrors the checkbox so the two stay in step.
                If i = 48 Then
                    If Val(s) = 1 Then
                        ckSend.Checked = True
                        stSendHTML = 1
                    Else
                        ckSend.Checked = False
                        stSendHTML = 0
                    End If
                End If

                If i = 49 Then
                    If Val(s) = 1 Then
                        ckSecond.Checked = True
                    Else
                        ckSecond.Checked = False
                    End If
                End If

                If i = 50 Then
                    ' Taken as raw text, like stClose at position 23.
                    stHTMLClose.Text = s
                End If

                If i = 51 Then
                    cmbSlide.Text = s
                End If

                ' Values 1 to 4 pick a macro menu and set stMacroMenu to match. Any other value
                ' changes neither.
                If i = 52 Then
                    Select Case Val(s)
                        Case 1
                            Macro1.Checked = True
                            stMacroMenu = 1
                        Case 2
                            Macro2.Checked = True
                            stMacroMenu = 2
                        Case 3
                            Macro3.Checked = True
                            stMacroMenu = 3
                        Case 4
                            Macro4.Checked = True
                            stMacroMenu = 4
                    End Select
                End If

                If i = 53 Then
                    ' Unlike the menu choices, any number is accepted and stored. For example,
                    ' "3abc" stores 3 and a blank line stores 0.
                    Module1.stMyServer = Val(s)
                End If

                ' One stored flag sets both menu items.
                If i = 54 Then
                    If Val(s) = 1 Then
                        VideoDonload.Checked = True
                        DownloadVideoAndMusic.Checked = True
                    Else
                        VideoDonload.Checked = False
                        DownloadVideoAndMusic.Checked = False
                    End If
                End If

                If i = 55 Then
                    If Val(s) = 1 Then
                        NoReceiveMyself.Checked = True
                    Else
                        NoReceiveMyself.Checked = False
                    End If
                End If

                If i = 56 Then
                    If Val(s) = 1 Then
                        ckCursor.Checked = True
                    Else
                        ckCursor.Checked = False
                    End If
                End If

                If i = 57 Then
                    CmbWallSize.Text = s
                End If

                If i = 58 Then
                    ' Stored as read. This method does not use it anywhere else.
                    Module1.pJS8Call = s
                End If

                If i = 60 Then
                    ' RXSize gets the raw text, with no numeric conversion.
                    RXSize.Text = s
                End If

                If i = 61 Then
                    If Val(s) = 1 Then
                        ckDispDigi.Checked = True
                    Else
                        ckDispDigi.Checked = False
                    End If
                End If

                If i = 62 Then
                    If Val(s) = 1 Then
                        SendReceivingReport.Checked = True
                    Else
                        SendReceivingReport.Checked = False
                    End If
                End If

                If i = 63 Then
                    If Val(s) = 1 Then
                        SendNoImg.Checked = True
                    Else
                        SendNoImg.Checked = False
                    End If
                End If

                If i = 64 Then
                    If Val(s) = 1 Then
                        NoDisplaySame.Checked = True
                    Else
                        NoDisplaySame.Checked = False
                    End If
                End If

                ' 1 and 2 pick the first two logo options. Anything else, including a blank line
                ' (Val gives 0), selects the third and sets stLogoS to 3.
                If i = 65 Then
                    If Val(s) = 1 Then
                        rLogo1.Checked = True
                        stLogoS = 1
                    ElseIf Val(s) = 2 Then
                        rLogo2.Checked = True
                        stLogoS = 2
                    Else
                        rLogo3.Checked = True
                        stLogoS = 3
                    End If
                End If

                If i = 66 Then
                    If Val(s) = 1 Then
                        CkMakeLog.Checked = True
                    Else
                        CkMakeLog.Checked = False
                    End If
                End If

                If i = 67 Then
                    If Val(s) = 1 Then
                        ReceiveGIFOnRX.Checked = True
                    Else
                        ReceiveGIFOnRX.Checked = False
                    End If
                End If

                If i = 68 Then
                    If Val(s) = 1 Then
                        ckRecMP3.Checked = True
                    Else
                        ckRecMP3.Checked = False
                    End If
                End If

                If i = 69 Then
                    ' Val drops anything after the number before the result is shown. For example,
                    ' "30s" is shown as 30 and a blank line as 0.
                    txMusicPlayTime.Text = Val(s)
                End If

                If i = 70 Then
                    If Val(s) = 1 Then
                        ckEvenJP.Checked = True
                    Else
                        ckEvenJP.Checked = False
                    End If
                End If

                If i = 71 Then
                    ' The Double from Val is turned back into text, so "12.50" is shown as "12.5"
                    ' and a blank line as "0".
                    cmbMaxSize.Text = Val(s)
                End If

                If i = 72 Then
                    If Val(s) = 1 Then
                        CkHybrid.Checked = True
                    Else
                        CkHybrid.Checked = False
                    End If
                End If

                ' 1, 0 and 2 map to the three delete options. A blank line reads as 0 and selects
                ' RDeleImage1, while other values leave the radios unchanged.
                If i = 73 Then
                    If Val(s) = 1 Then
                        RDeleAll.Checked = True
                    ElseIf Val(s) = 0 Then
                        RDeleImage1.Checked = True
                    ElseIf Val(s) = 2 Then
                        RDeleNo.Checked = True
                    End If
                End If

                If i = 74 Then
                    If Val(s) = 1 Then
                        CkUseSlide.Checked = True
                    Else
                        CkUseSlide.Checked = False
                    End If
                End If

                If i = 75 Then
                    If Val(s) = 1 Then
                        CkWallPaper.Checked = True
                    Else
                        CkWallPaper.Checked = False
                    End If
                End If

                If i = 76 Then
                    If Val(s) = 1 Then
                        CkAnimation.Checked = True
                    Else
                        CkAnimation.Checked = False
                    End If
                End If

                If i = 77 Then
                    If Val(s) = 1 Then
                        CkHTMLTab.Checked = True
                    Else
                        CkHTMLTab.Checked = False
                    End If
                End If

                If i = 78 Then
                    ' Cmbmpx and Cmbmpy get the raw text of positions 78 and 79.
                    Cmbmpx.Text = s
                End If

                If i = 79 Then
                    Cmbmpy.Text = s
                End If

                If i = 80 Then
                    If Val(s) = 1 Then
                        CkSpecial.Checked = True
                    Else
                        CkSpecial.Checked = False
                    End If
                End If

                ' i advances for every line read. Positions 5, 7, 19, 30, 35, 36, 38, 43 and 59
                ' have no branch, but they must still be present as placeholder lines so that
                ' every later setting lines up with its position.
                i = i + 1
            Loop

            ' The reader is closed once ReadLine reports the end of the file. Any lines beyond
            ' position 80 are read and ignored.
            fs.Close()

            ' This is reached only when one of the two init files was read. Otherwise QSLCall
            ' keeps its earlier value unless QSLFont.cfg supplies one.
            QSLCall = MyCall

        End If

        ' Zero or negative sizes, as left by a blank or missing line, fall back to 70 by 70.
        If PicLogo.Width <= 0 Then
            PicLogo.Width = 70
        End If

        If PicLogo.Height <= 0 Then
            PicLogo.Height = 70
        End If


        ' The RX location file has four positions: the rx1X and rx1Y coordinates, then the PicRX
        ' width and height. Because it is read after the init file, its sizes win.
        If File.Exists(Module1.DirRXLoc) Then

            fs = New StreamReader(Module1.DirRXLoc, System.Text.Encoding.Default)
            i = 1

            Do
                s = fs.ReadLine()

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    ' A blank or non-numeric line stores 0 for the coordinate.
                    Module1.rx1X = Val(s)
                End If

                If i = 2 Then
                    Module1.rx1Y = Val(s)
                End If

                If i = 3 Then
                    ' This replaces the PicRX width from the init file. Nothing afterwards raises
                    ' a zero or negative result.
                    PicRX.Width = Val(s)
                End If

                If i = 4 Then
                    PicRX.Height = Val(s)
                End If

                i = i + 1
            Loop

            fs.Close()

        End If

        ' Wall.cfg layout: positions 1 to 5 are colour names that are later looked up for
        ' StartColor1 to StartColor5. Positions 7 and 8 are image numbers that choose what picTXW
        ' and picTXY show. Position 9 onward holds a folder, two layout values, two flags and
        ' another folder.
        If File.Exists(Module1.DirConfig & "Wall.cfg") Then

            fs = New StreamReader(Module1.DirConfig & "Wall.cfg", System.Text.Encoding.Default)
            i = 1

            Do
                s = fs.ReadLine()

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    ' crStart1 to crStart5 keep the colour names as text. They are turned into
                    ' colours only after the language routine runs, by matching against
                    ' Color_Kind.
                    crStart1.Text = s
                End If

                If i = 2 Then
                    crStart2.Text = s
                End If

                If i = 3 Then
                    crStart3.Text = s
                End If

                If i = 4 Then
                    crStart4.Text = s
                End If

                If i = 5 Then
                    crStart5.Text = s
                End If

                If i = 6 Then
                    ComboBox1.Text = s
                End If

                If i = 7 Then
                    ' lbTX and lbYoniQ are kept as text. The image selection near the end compares
                    ' them with "1" to "15" exactly, so "03" or " 3" select nothing.
                    lbTX.Text = s
                End If

                If i = 8 Then
                    lbYoniQ.Text = s
                End If

                If i = 9 Then
                    ' Stored as read, with no check that the folder exists.
                    Module1.FolderIcon = s
                End If

                If i = 10 Then
                    cmbHorlizontal.Text = s
                End If

                If i = 11 Then
                    cmbVertical.Text = s
                End If

                If i = 12 Then
                    If Val(s) = 1 Then
                        ckFrame.Checked = True
                    Else
                        ckFrame.Checked = False
                    End If
                End If

                If i = 13 Then
                    If Val(s) = 1 Then
                        ckOuter.Checked = True
                    Else
                        ckOuter.Checked = False
                    End If
                End If

                If i = 14 Then
                    ' Stored as read, like FolderIcon at position 9.
                    FolderWall = s
                End If

                i = i + 1
            Loop

            fs.Close()

        End If

        ' FontRead and GradRead are called at this point. An error that escapes either call is
        ' skipped like any other statement in this method, and execution continues with the next
        ' call.
        FontRead()

        GradRead()

        ' Needs the program choice and both paths from the init file already loaded. With neither
        ' radio button checked, txLogDir keeps its text.
        If rJTDX.Checked = True Then

            txLogDir.Text = pJTDX

        Else

            If rWSJT.Checked = True Then
                txLogDir.Text = pWSJTX
            End If

        End If

        ' Called once the init, RX and Wall.cfg values and the log folder are in place.
        SetInitPicture()

        ' These message files are taken whole, line breaks included.
        If File.Exists(Module1.DirConfig & "CQ.txt") Then
            fs = New StreamReader(Module1.DirConfig & "CQ.txt", System.Text.Encoding.Default)
            ' ReadToEnd returns everything that remains. An existing but empty file therefore
            ' clears txMsg1 rather than leaving its old text.
            txMsg1.Text = fs.ReadToEnd()
            fs.Close()
        End If

        If File.Exists(Module1.DirConfig & "MSG.txt") Then
            fs = New StreamReader(Module1.DirConfig & "MSG.txt", System.Text.Encoding.Default)
            txMsg2.Text = fs.ReadToEnd()
            fs.Close()
        End If

        If File.Exists(Module1.DirConfig & "MSGH.txt") Then
            fs = New StreamReader(Module1.DirConfig & "MSGH.txt", System.Text.Encoding.Default)
            msgH1.Text = fs.ReadToEnd()
            fs.Close()
        End If

        If File.Exists(Module1.DirConfig & "MSGH2.txt") Then
            fs = New StreamReader(Module1.DirConfig & "MSGH2.txt", System.Text.Encoding.Default)
            msgH2.Text = fs.ReadToEnd()
            fs.Close()
        End If


        If File.Exists(Module1.DirConfig & "MSGH3.txt") Then
            fs = New StreamReader(Module1.DirConfig & "MSGH3.txt", System.Text.Encoding.Default)
            msgH3.Text = fs.ReadToEnd()
            fs.Close()
        End If

        If File.Exists(Module1.DirConfig & "MSGH4.txt") Then
            fs = New StreamReader(Module1.DirConfig & "MSGH4.txt", System.Text.Encoding.Default)
            msgH4.Text = fs.ReadToEnd()
            fs.Close()
        End If

        ' The first line is for Label15 and the second for txDigi. With a one-line file, the
        ' second ReadLine gives Nothing and txDigi ends up empty.
        If File.Exists(Module1.DirConfig & "NowDigi.cfg") Then
            fs = New StreamReader(Module1.DirConfig & "NowDigi.cfg", System.Text.Encoding.Default)
            Label15.Text = fs.ReadLine()
            txDigi.Text = fs.ReadLine()
            fs.Close()
        End If

        ' Read after MSGH4.txt, so when both files exist this file's text is what msgH4 keeps.
        If File.Exists(Module1.DirConfig & "HTMLMsg4.txt") Then
            fs = New StreamReader(Module1.DirConfig & "HTMLMsg4.txt", System.Text.Encoding.Default)
            msgH4.Text = fs.ReadToEnd()
            fs.Close()
        End If

        ' HTML.cfg layout: slide menu and slide text, a title, eight label texts, three template
        ' paths, video and music folders and labels, two more texts, and two flags. The last
        ' position chooses the template.
        If File.Exists(Module1.DirConfig & "HTML.cfg") Then

            fs = New StreamReader(Module1.DirConfig & "HTML.cfg", System.Text.Encoding.Default)
            i = 1

            Do
                s = fs.ReadLine()

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    ' txSlideMenu is checked later. If it is still empty, it gets the default
                    ' folder; otherwise its text becomes DirSlideMenu.
                    txSlideMenu.Text = s
                End If

                If i = 2 Then
                    txSlide.Text = s
                End If

                ' The title line fills both the label and the save box.
                If i = 3 Then
                    lbTitle.Text = s
                    txSave.Text = s
                End If

                If i = 4 Then
                    lbS1.Text = s
                End If

                If i = 5 Then
                    lbS2.Text = s
                End If

                If i = 6 Then
                    lbS3.Text = s
                End If

                If i = 7 Then
                    lbS4.Text = s
                End If

                If i = 8 Then
                    lbS5.Text = s
                End If

                If i = 9 Then
                    lbS6.Text = s
                End If

                If i = 10 Then
                    lbS7.Text = s
                End If

                If i = 11 Then
                    lbS8.Text = s
                End If

                If i = 12 Then
                    ' DirHTML0, DirHTML1 and DirHTML2 are only stored while reading. The template
                    ' choice at position 23 copies one of them into txTemplate.
                    DirHTML0 = s
                End If

                If i = 13 Then
                    VideoFolder = s
                End If

                If i = 14 Then
                    MusicFolder = s
                End If

                If i = 15 Then
                    lbVideo.Text = s
                End If

                If i = 16 Then
                    lbMusic.Text = s
                End If

                If i = 17 Then
                    SelectTXimg.Text = s
                End If

                If i = 18 Then
                    cbWall.Text = s
                End If

                If i = 19 Then
                    If Val(s) = 1 Then
                        ckWMSG.Checked = True
                    Else
                        ckWMSG.Checked = False
                    End If
                End If

                If i = 20 Then
                    If Val(s) = 1 Then
                        ckRXUpload.Checked = True
                    Else
                        ckRXUpload.Checked = False
                    End If
                End If

                If i = 21 Then
                    DirHTML1 = s
                End If

                If i = 22 Then
                    DirHTML2 = s
                End If

                ' This depends on positions 12, 21 and 22 of the same file having been read
                ' already. A blank line reads as 0 and selects rUser0, and any value other than 0,
                ' 1 or 2 changes nothing.
                If i = 23 Then
                    If Val(s) = 0 Then
                        rUser0.Checked = True
                        txTemplate.Text = DirHTML0
                    ElseIf Val(s) = 1 Then
                        rUser1.Checked = True
                        txTemplate.Text = DirHTML1

                    ElseIf Val(s) = 2 Then
                        rUser2.Checked = True
                        txTemplate.Text = DirHTML2
                    End If
                End If

                i = i + 1
            Loop

            fs.Close()

        End If

        ' QSL card layout. Numeric lines pass through Val, so a blank one reads as 0.
        If File.Exists(Module1.DirConfig & "QSL.cfg") Then

            fs = New StreamReader(Module1.DirConfig & "QSL.cfg", System.Text.Encoding.Default)
            i = 1

            Do
                s = fs.ReadLine()

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    ' dQSLOp, dQSLBand and dQSLMode are raw text. dQSLBack, dQSLFore and dQSLData
                    ' at positions 4, 9 and 10 are colour names, matched later against Color_Kind
                    ' to set QSLBackColor, QSLForeColor and QSLDataColor.
                    dQSLOp = s
                End If

                If i = 2 Then
                    dQSLBand = s
                End If

                If i = 3 Then
                    dQSLMode = s
                End If

                If i = 4 Then
                    dQSLBack = s
                End If

                If i = 5 Then
                    dQSLRemarks1 = s
                End If

                If i = 6 Then
                    dQSLRemarks2 = s
                End If

                If i = 7 Then
                    dQSLRemarks3 = s
                End If

                If i = 8 Then
                    ' A blank line stores 0 opacity. No minimum is applied afterwards.
                    dQSLOpacity = Val(s)
                End If

                If i = 9 Then
                    dQSLFore = s
                End If

                If i = 10 Then
                    dQSLData = s
                End If

                If i = 11 Then
                    ' picQSL gets no fallback for zero or negative sizes, unlike PicLogo.
                    picQSL.Width = Val(s)
                End If

                If i = 12 Then
                    picQSL.Height = Val(s)
                End If

                If i = 13 Then
                    QSLX = Val(s)
                End If

                If i = 14 Then
                    QSLY = Val(s)
                End If

                If i = 15 Then
                    stQSL = Val(s)
                End If

                If i = 16 Then
                    dQSLFont = s
                End If

                If i = 17 Then
                    QSLCallX = Val(s)
                End If

                If i = 18 Then
                    QSLCallY = Val(s)
                End If

                If i = 19 Then
                    QSLCountryX = Val(s)
                End If

                If i = 20 Then
                    QSLCountryY = Val(s)
                End If

                If i = 21 Then
                    QSLRemarkX = Val(s)
                End If

                If i = 22 Then
                    QSLRemarkY = Val(s)
                End If

                If i = 23 Then
                    RXQSLX = Val(s)
                End If

                If i = 24 Then
                    RXQSLY = Val(s)
                End If

                If i = 25 Then
                    RXQSLWidth = Val(s)
                End If

                If i = 26 Then
                    QSLM3X = Val(s)
                End If

                If i = 27 Then
                    QSLM3Y = Val(s)
                End If

                If i = 28 Then
                    QSLLogo1 = s
                End If

                If i = 29 Then
                    QSLLogo2 = s
                End If

                If i = 30 Then
                    QSLLogo = s
                End If

                If i = 31 Then
                    ' QSLLogoX and QSLLogoY are raised to 50 after the loop when they are below
                    ' 10.
                    QSLLogoX = Val(s)
                End If

                If i = 32 Then
                    QSLLogoY = Val(s)
                End If

                If i = 33 Then
                    ' Only the width of picQSLLogo is stored in this file. Its height is not read
                    ' from QSL.cfg.
                    picQSLLogo.Width = Val(s)
                End If

                If i = 34 Then
                    SlideLeft = Val(s)
                End If

                If i = 35 Then
                    SlideUpper = Val(s)
                End If

                If i = 36 Then
                    SlideWidth = Val(s)
                End If

                If i = 37 Then
                    ' QSLForm is shown in cmbFormat once the loop ends. This happens whether or
                    ' not QSL.cfg exists.
                    QSLForm = s
                End If

                If i = 38 Then
                    ' stBackWall is numeric, and a blank line gives 0.
                    stBackWall = Val(s)
                End If

                i = i + 1
            Loop

            fs.Close()

        End If

        ' Positions below 10, including the 0 from a blank line, are reset to 50.
        If QSLLogoX < 10 Then
            QSLLogoX = 50
        End If

        If QSLLogoY < 10 Then
            QSLLogoY = 50
        End If

        If QSLLogoWidth < 10 Then
            QSLLogoWidth = 50
        End If

        ' If QSL.cfg is absent, QSLForm keeps its earlier value.
        cmbFormat.Text = QSLForm

        ' Only the first line is used.
        If File.Exists(Module1.DirConfig & "QSLLogoInit.cfg") Then

            fs = New StreamReader(Module1.DirConfig & "QSLLogoInit.cfg", System.Text.Encoding.Default)
            ' Only the first line is read. The reader is closed before Val parses it, so further
            ' lines in the file have no effect.
            s = fs.ReadLine()
            fs.Close()
            stQSLLogo = Val(s)

        End If

        If File.Exists(Module1.DirConfig & "QSLData1.cfg") Then

            fs = New StreamReader(Module1.DirConfig & "QSLData1.cfg", System.Text.Encoding.Default)
            ' dQSLData1 and dQSLData2 take the whole file, line breaks included. An empty file
            ' stores an empty string.
            dQSLData1 = fs.ReadToEnd()
            fs.Close()

        End If

        If File.Exists(Module1.DirConfig & "QSLData2.cfg") Then

            fs = New StreamReader(Module1.DirConfig & "QSLData2.cfg", System.Text.Encoding.Default)
            dQSLData2 = fs.ReadToEnd()
            fs.Close()
        End If

        If File.Exists(Module1.DirConfig & "QSLFont.cfg") Then

            ' QSLFont.cfg layout: three groups of five positions, for the call, country and remark
            ' boxes. Each group holds a font name, a fore colour name, a back colour name, a size
            ' and a BWidth value. Position 16 is the QSL callsign.
            fs = New StreamReader(Module1.DirConfig & "QSLFont.cfg", System.Text.Encoding.Default)
            i = 1

            Do
                s = fs.ReadLine()

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    CallFont = s
                End If

                If i = 2 Then
                    CallFColor = s
                End If

                If i = 3 Then
                    CallBColor = s
                End If

                If i = 4 Then
                    ' CallSize, CountrySize and RemarkSize feed the Font constructors after
                    ' EZPix.cfg is read. A blank line here becomes 0, and the box then keeps its
                    ' current font.
                    CallSize = Val(s)
                End If

                If i = 5 Then
                    CallBWidth = Val(s)
                End If

                If i = 6 Then
                    CountryFont = s
                End If

                If i = 7 Then
                    CountryFColor = s
                End If

                If i = 8 Then
                    CountryBColor = s
                End If

                If i = 9 Then
                    CountrySize = Val(s)
                End If

                If i = 10 Then
                    CountryBWidth = Val(s)
                End If

                If i = 11 Then
                    RemarkFont = s
                End If

                If i = 12 Then
                    RemarkFColor = s
                End If

                If i = 13 Then
                    RemarkBColor = s
                End If

                If i = 14 Then
                    RemarkSize = Val(s)
                End If

                If i = 15 Then
                    RemarkBWidth = Val(s)
                End If

                If i = 16 Then
                    ' Overrides the callsign copied from MyCall above.
                    QSLCall = s
                End If

                i = i + 1
            Loop

            fs.Close()
        End If

        ' Read after the init file, so its values win over the same controls set earlier.
        If File.Exists(Module1.DirConfig & "EZPix.cfg") Then

            ' EZPix.cfg uses positions 1 to 7, 9, 11 and 14 to 20. Positions 8, 10, 12 and 13 are
            ' placeholders, and anything after position 20 is ignored.
            fs = New StreamReader(Module1.DirConfig & "EZPix.cfg", System.Text.Encoding.Default)
            i = 1

            Do
                s = fs.ReadLine()

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    If Val(s) = 1 Then
                        ckEZPix.Checked = True
                    Else
                        ckEZPix.Checked = False
                    End If
                End If

                If i = 2 Then
                    ' Positions 2 to 7 fill the txEZ text boxes with raw text.
                    txEZPix.Text = s
                End If

                If i = 3 Then
                    txEZFTP.Text = s
                End If

                If i = 4 Then
                    txEZID.Text = s
                End If

                If i = 5 Then
                    txEZPass.Text = s
                End If

                If i = 6 Then
                    txEZURL.Text = s
                End If

                If i = 7 Then
                    txEZOM.Text = s
                End If

                If i = 9 Then
                    cmbFreq.Text = s
                End If

                If i = 11 Then
                    If Val(s) = 1 Then
                        DataCheck.Checked = True
                    Else
                        DataCheck.Checked = False
                    End If
                End If

                If i = 14 Then
                    If Val(s) = 1 Then
                        CkGIFDisp.Checked = True
                    Else
                        CkGIFDisp.Checked = False
                    End If
                End If

                If i = 15 Then
                    ' Stored as read. No check that the folder exists.
                    AnimeFolder = s
                End If

                If i = 16 Then
                    If Val(s) = 1 Then
                        ckGMSKHTML.Checked = True
                    Else
                        ckGMSKHTML.Checked = False
                    End If
                End If

                If i = 17 Then
                    If Val(s) = 1 Then
                        ckUpGif.Checked = True
                    Else
                        ckUpGif.Checked = False
                    End If
                End If

                If i = 18 Then
                    ' As with cmbMaxSize, the number is shown as text, so "5 sec" becomes "5" and
                    ' a blank line "0".
                    cmbEZTimming.Text = Val(s)
                End If

                If i = 19 Then
                    If Val(s) = 1 Then
                        CkEZUploadDigi.Checked = True
                    Else
                        CkEZUploadDigi.Checked = False
                    End If
                End If

                If i = 20 Then
                    If Val(s) = 1 Then
                        CkGMSKOnly.Checked = True
                    Else
                        CkGMSKOnly.Checked = False
                    End If
                End If

                i = i + 1
            Loop

            fs.Close()

        End If

        ' Font name and size come from QSLFont.cfg. A size of 0 or less makes the Font constructor
        ' throw; the statement is then skipped and the text box keeps its current font.
        txQSLCall.Font = New Font(CallFont, CallSize, txQSLCall.Font.Style)

        ' Colour names are matched against Color_Kind at indexes 1 to 141, and the Color_Code
        ' entry at the same index is used. The first match wins and index 0 is never checked. An
        ' unknown name leaves the colour as it is. The same lookup repeats below.
        For i = 1 To 141
            If CallFColor = Color_Kind(i) Then
                txQSLCall.ForeColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If CallBColor = Color_Kind(i) Then
                txQSLCall.BackColor = Color_Code(i)
                Exit For
            End If
        Next

        ' CountryFont and CountrySize come from the second group in QSLFont.cfg. The existing
        ' style of txQSLCountry is kept, so only the face and size change.
        txQSLCountry.Font = New Font(CountryFont, CountrySize, txQSLCountry.Font.Style)

        For i = 1 To 141
            If CountryFColor = Color_Kind(i) Then
                txQSLCountry.ForeColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If CountryBColor = Color_Kind(i) Then
                txQSLCountry.BackColor = Color_Code(i)
                Exit For
            End If
        Next

        ' The remark group from QSLFont.cfg sets the font, fore colour and back colour of
        ' txQSLRemark in the same way.
        txQSLRemark.Font = New Font(RemarkFont, RemarkSize, txQSLRemark.Font.Style)

        For i = 1 To 141
            If RemarkFColor = Color_Kind(i) Then
                txQSLRemark.ForeColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If RemarkBColor = Color_Kind(i) Then
                txQSLRemark.BackColor = Color_Code(i)
                Exit For
            End If
        Next


        ' An empty menu path gets the default folder under SlideMenu. DirSlideMenu is set only
        ' when a path was loaded.
        If txSlideMenu.Text = "" Then
            txSlideMenu.Text = SlideMenu & "\" & "0-Default"
        Else
            DirSlideMenu = txSlideMenu.Text
        End If

        ' stLang comes from the second init position. When no init file exists, it keeps the value
        ' it had before, and that value alone decides which routine runs.
        If stLang = 1 Then
            Call JPN()
        Else
            Call ENG()
        End If


        ' The five wall start colours use the names loaded from Wall.cfg. A name that is not in
        ' the table leaves the matching StartColor unchanged.
        For i = 1 To 141
            If crStart1.Text = Color_Kind(i) Then
                StartColor1 = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If crStart2.Text = Color_Kind(i) Then
                StartColor2 = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If crStart3.Text = Color_Kind(i) Then
                StartColor3 = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If crStart4.Text = Color_Kind(i) Then
                StartColor4 = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If crStart5.Text = Color_Kind(i) Then
                StartColor5 = Color_Code(i)
                Exit For
            End If
        Next

        ' These three lookups use the colour names from QSL.cfg. Without that file, the dQSL names
        ' keep their earlier values.
        For i = 1 To 141
            If dQSLFore = Color_Kind(i) Then
                QSLForeColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If dQSLBack = Color_Kind(i) Then
                QSLBackColor = Color_Code(i)
                Exit For
            End If
        Next

        For i = 1 To 141
            If dQSLData = Color_Kind(i) Then
                QSLDataColor = Color_Code(i)
                Exit For
            End If
        Next

        ' Only images whose files exist are loaded. Each LoadWallImage call is followed at once by
        ' reading WallImageX, so the pair must stay together.
        For i = 1 To 10
            ' Str gives a leading space for positive numbers and Trim removes it. For example, i =
            ' 3 builds "wall3.jpg" rather than "wall 3.jpg".
            If File.Exists(MyPathImg & "wall" + Trim(Str(i)) & ".jpg") = True Then

                Select Case i
                    Case 1
                        ' Each case names its file directly instead of reusing the built name, so
                        ' the existence test and the load must refer to the same number.
                        LoadWallImage(MyPathImg & "wall1.jpg")
                        picWall1.Image = WallImageX
                    Case 2
                        LoadWallImage(MyPathImg & "wall2.jpg")
                        picWall2.Image = WallImageX
                    Case 3
                        LoadWallImage(MyPathImg & "wall3.jpg")
                        picWall3.Image = WallImageX
                    Case 4
                        LoadWallImage(MyPathImg & "wall4.jpg")
                        picWall4.Image = WallImageX
                    Case 5
                        LoadWallImage(MyPathImg & "wall5.jpg")
                        picWall5.Image = WallImageX
                    Case 6
                        LoadWallImage(MyPathImg & "wall6.jpg")
                        picWall6.Image = WallImageX
                    Case 7
                        LoadWallImage(MyPathImg & "wall7.jpg")
                        picWall7.Image = WallImageX
                    Case 8
                        LoadWallImage(MyPathImg & "wall8.jpg")
                        picWall8.Image = WallImageX
                    Case 9
                        LoadWallImage(MyPathImg & "wall9.jpg")
                        picWall9.Image = WallImageX
                    Case 10
                        LoadWallImage(MyPathImg & "wall10.jpg")
                        picWall10.Image = WallImageX
                End Select

            End If
        Next


        ' Icons 1 to 5, loaded only when their files exist.
        For i = 1 To 5
            ' The same naming as the wall images applies: i = 2 checks for "icon2.jpg" in
            ' MyPathImg.
            If File.Exists(MyPathImg & "icon" + Trim(Str(i)) & ".jpg") = True Then
                Select Case i
                    Case 1
                        LoadWallImage(MyPathImg & "icon1.jpg")
                        picIcon1.Image = WallImageX
                    Case 2
                        LoadWallImage(MyPathImg & "icon2.jpg")
                        picIcon2.Image = WallImageX
                    Case 3
                        LoadWallImage(MyPathImg & "icon3.jpg")
                        picIcon3.Image = WallImageX
                    Case 4
                        LoadWallImage(MyPathImg & "icon4.jpg")
                        picIcon4.Image = WallImageX
                    Case 5
                        LoadWallImage(MyPathImg & "icon5.jpg")
                        picIcon5.Image = WallImageX
                End Select
            End If
        Next


        ' lbTX holds the chosen image number: 1 to 10 pick wall1 to wall10.jpg, and 11 to 15 pick
        ' icon1 to icon5.jpg. Any other text leaves picTXW unchanged. The choice is applied only
        ' while at least one wallN.jpg exists, icon choices included.
        For i = 1 To 10

            If File.Exists(MyPathImg & "wall" + Trim(Str(i)) & ".jpg") = True Then
                ' The comparison is an exact string match on lbTX.Text. For example, "11" loads
                ' icon1.jpg, while "11 " or "011" match no case.
                Select Case lbTX.Text
                    Case "1"
                        LoadWallImage(MyPathImg & "wall1.jpg")
                        picTXW.Image = WallImageX
                    Case "2"
                        LoadWallImage(MyPathImg & "wall2.jpg")
                        picTXW.Image = WallImageX
                    Case "3"
                        LoadWallImage(MyPathImg & "wall3.jpg")
                        picTXW.Image = WallImageX
                    Case "4"
                        LoadWallImage(MyPathImg & "wall4.jpg")
                        picTXW.Image = WallImageX
                    Case "5"
                        LoadWallImage(MyPathImg & "wall5.jpg")
                        picTXW.Image = WallImageX
                    Case "6"
                        LoadWallImage(MyPathImg & "wall6.jpg")
                        picTXW.Image = WallImageX
                    Case "7"
                        LoadWallImage(MyPathImg & "wall7.jpg")
                        picTXW.Image = WallImageX
                    Case "8"
                        LoadWallImage(MyPathImg & "wall8.jpg")
                        picTXW.Image = WallImageX
                    Case "9"
                        LoadWallImage(MyPathImg & "wall9.jpg")
                        picTXW.Image = WallImageX
                    Case "10"
                        LoadWallImage(MyPathImg & "wall10.jpg")
                        picTXW.Image = WallImageX
                    Case "11"
                        LoadWallImage(MyPathImg & "icon1.jpg")
                        picTXW.Image = WallImageX
                    Case "12"
                        LoadWallImage(MyPathImg & "icon2.jpg")
                        picTXW.Image = WallImageX
                    Case "13"
                        LoadWallImage(MyPathImg & "icon3.jpg")
                        picTXW.Image = WallImageX
                    Case "14"
                        LoadWallImage(MyPathImg & "icon4.jpg")
                        picTXW.Image = WallImageX
                    Case "15"
                        LoadWallImage(MyPathImg & "icon5.jpg")
                        picTXW.Image = WallImageX
                End Select
            End If
        Next

        ' Same mapping as above, driven by lbYoniQ and shown in picTXY.
        For i = 1 To 10

            If File.Exists(MyPathImg & "wall" + Trim(Str(i)) & ".jpg") = True Then
                ' lbYoniQ comes from Wall.cfg position 8 and follows the same exact text matching
                ' as lbTX.
                Select Case lbYoniQ.Text
                    Case "1"
                        LoadWallImage(MyPathImg & "wall1.jpg")
                        picTXY.Image = WallImageX
                    Case "2"
                        LoadWallImage(MyPathImg & "wall2.jpg")
                        picTXY.Image = WallImageX
                    Case "3"
                        LoadWallImage(MyPathImg & "wall3.jpg")
                        picTXY.Image = WallImageX
                    Case "4"
                        LoadWallImage(MyPathImg & "wall4.jpg")
                        picTXY.Image = WallImageX
                    Case "5"
                        LoadWallImage(MyPathImg & "wall5.jpg")
                        picTXY.Image = WallImageX
                    Case "6"
                        LoadWallImage(MyPathImg & "wall6.jpg")
                        picTXY.Image = WallImageX
                    Case "7"
                        LoadWallImage(MyPathImg & "wall7.jpg")
                        picTXY.Image = WallImageX
                    Case "8"
                        LoadWallImage(MyPathImg & "wall8.jpg")
                        picTXY.Image = WallImageX
                    Case "9"
                        LoadWallImage(MyPathImg & "wall9.jpg")
                        picTXY.Image = WallImageX
                    Case "10"
                        LoadWallImage(MyPathImg & "wall10.jpg")
                        picTXY.Image = WallImageX
                    Case "11"
                        LoadWallImage(MyPathImg & "icon1.jpg")
                        picTXY.Image = WallImageX
                    Case "12"
                        LoadWallImage(MyPathImg & "icon2.jpg")
                        picTXY.Image = WallImageX
                    Case "13"
                        LoadWallImage(MyPathImg & "icon3.jpg")
                        picTXY.Image = WallImageX
                    Case "14"
                        LoadWallImage(MyPathImg & "icon4.jpg")
                        picTXY.Image = WallImageX
                    Case "15"
                        LoadWallImage(MyPathImg & "icon5.jpg")
                        picTXY.Image = WallImageX
                End Select
            End If
        Next

        ' Only the presence of the file counts; its content is not read. Without the file,
        ' stControl keeps its value.
        If File.Exists(NoControl) Then
            stControl = 1
        End If

        If File.Exists(Module1.Dirs) Then

            ' Layout of this file: positions 1 to 4 fill cmbS1 to cmbS4, position 5 is the ckSound
            ' flag, position 6 is cmbS5, position 7 is the ckMySound flag and position 8 is cmbS6.
            fs = New StreamReader(Module1.Dirs, System.Text.Encoding.Default)
            i = 1

            Do
                ' ReadLine without parentheses is the same call as in the other loops and returns
                ' Nothing at the end of the file.
                s = fs.ReadLine

                If s Is Nothing Then
                    Exit Do
                End If

                If i = 1 Then
                    cmbS1.Text = s
                End If

                If i = 2 Then
                    cmbS2.Text = s
                End If

                If i = 3 Then
                    cmbS3.Text = s
                End If

                If i = 4 Then
                    cmbS4.Text = s
                End If

                If i = 5 Then
                    If Val(s) = 1 Then
                        ckSound.Checked = True
                    Else
                        ckSound.Checked = False
                    End If
                End If

                If i = 6 Then
                    cmbS5.Text = s
                End If

                If i = 7 Then
                    If Val(s) = 1 Then
                        ckMySound.Checked = True
                    Else
                        ckMySound.Checked = False
                    End If
                End If

                If i = 8 Then
                    cmbS6.Text = s
                End If

                i = i + 1
            Loop

            ' Lines after the eighth are read and ignored before the reader is closed.
            fs.Close()
        End If

    End Sub

End Class
