Module Module1
    Public MyPath As String
    Public DigiImg As Image         '内蔵デジサイ
    Public DigiImg1 As Image        '内蔵デジサイ
    Public DigiImg2 As Image        '内蔵デジサイ
    Public DigiImg3 As Image        '内蔵デジサイ
    Public DigiImg4 As Image        '内蔵デジサイ
    Public DigiImg5 As Image        '内蔵デジサイ
    Public DigiImg6 As Image        '内蔵デジサイ
    Public DigiImg7 As Image        '内蔵デジサイ
    Public DigiImg8 As Image        '内蔵デジサイ
    Public DigiImg9 As Image        '内蔵デジサイ
    Public DigiImg10 As Image        '内蔵デジサイ


    Public DigiSiteWidth As Integer = 215
    Public DigiSiteHeight As Integer = 160
    Public ImagePath As String

    Public old_x As Integer
    Public old_y As Integer
    Public stTimer As Integer
    Public stRed As Integer
    Public StBlue As Integer

    ''' <summary>
    ''' Arrays here declared with (10) have indexes 0 to 10, so 11 slots, and the same holds for the
    ''' (100) and (1000) arrays further down.
    ''' </summary>
    Public DigiSiteName(10) As String
    Public DigiSite0 As String
    Public DigiSite1 As String
    Public DigiSite2 As String
    Public DigiSite3 As String
    Public DigiSite4 As String
    Public DigiSite5 As String
    Public DigiSite6 As String
    Public DigiSite7 As String
    Public DigiSite8 As String
    Public DigiSite9 As String
    Public SaveDigiSite As String

    '.Top URL登録　追加マスト
    Public DigiLocX1(10) As Integer     '左上書き込み位置X
    Public DigiLocY1(10) As Integer     '左上書き込み位置Y
    Public DigiLocX2(10) As Integer     '右下書き込み位置X
    Public DigiLocY2(10) As Integer     '右下書き込み位置Y
    '.Top

    '更新メッセージ用
    Public Msg1 As String
    Public Msg2 As String
    Public Msg3 As String
    Public Msg4 As String
    Public Msg5 As String
    Public Msg6 As String
    Public Msg7 As String
    Public Msg8 As String
    Public Msg9 As String
    Public Msg10 As String
    Public Msg01 As String
    Public Msg02 As String
    Public Msg03 As String
    Public Msg04 As String
    Public Msg05 As String
    Public Msg06 As String
    Public Msg07 As String
    Public Msg08 As String
    Public Msg09 As String
    Public Msg010 As String

    Public DigiSiteWidth2 As Integer
    Public DigiSiteHeight2 As Integer
    Public NewDigiSite As String
    Public NewDigiSiteUpdate As String

    Public DigiSite As String
    Public DigiSiteLst As String

    Public UpdateMax As Integer
    Public CallUpdateData(100) As String
    Public DigiSiteURLUpdateData(100) As String
    Public DateUpdateData(100) As String
    Public BaseUpdateData(100) As String
    Public UpdateStatus(100) As Integer
    Public UpdateStatusNo(100) As Integer

    Public dDigiSiteUpdate As String = "http://updates.example/CheckFile/DigiSiteUpdate.txt"     '最新版チェック&更新
    Public DigiSiteMax As Integer
    Public CallDigiSite(1000) As String
    Public CMDDigiSite(1000) As String
    Public HisDigiSite(1000) As String
    Public DigiSiteBase(1000) As String
    Public DigiSiteUpdate(1000) As String

    Public MultiPath As String

    ''' <summary>
    ''' SetLocation writes only index 1 of SizeX and SizeY.
    ''' </summary>
    Public SizeX(2) As Integer
    Public SizeY(2) As Integer

    Public ChangeName As String
    Public NewSaveFile As String

    Public stImage As Integer
    Public stCount As Integer

    Public X_original As Integer            '自身を動かす
    Public Y_Original As Integer
    Public StProcess As Integer

    Public nCount As Integer

    Public ImgX As Integer
    Public ImgY As Integer

    Public StRefresh As Integer

    Public title As String = "DigiSite 2026/10/11"
    ''' <summary>
    ''' Fills the shared layout values for one of three size presets chosen by A. ImgX and ImgY are
    ''' set on every call. Any other A leaves DigiSiteWidth2, DigiSiteHeight2, the position arrays
    ''' and SizeX(1)/SizeY(1) as they were. Only DigiLocY1(1 to 4) and DigiLocX1(1 to 5) are
    ''' written, and DigiLocX2/DigiLocY2 are never touched.
    ''' </summary>
    Public Sub SetLocation(ByVal A As Integer)
        ImgX = 210
        ImgY = 67

        Select Case A
            Case 1
                'デジサイセット
                DigiSiteWidth2 = 90
                DigiSiteHeight2 = 68

                DigiLocY1(1) = 24
                DigiLocY1(2) = 111
                DigiLocY1(3) = 9
                DigiLocY1(4) = 95

                ' The five X positions step by the preset width plus 2, e.g. 2 + 90 + 2 = 94, then
                ' 186, so the tiles sit side by side with a 2-pixel gap. Presets 2 and 3 follow
                ' the same rule with steps of 152 and 217.
                DigiLocX1(1) = 2
                DigiLocX1(2) = 94
                DigiLocX1(3) = 186
                DigiLocX1(4) = 278
                DigiLocX1(5) = 370

                SizeX(1) = 479
                SizeY(1) = 254

            Case 2
                'デジアドS
                DigiSiteWidth2 = 150
                DigiSiteHeight2 = 112

                DigiLocY1(1) = 24
                DigiLocY1(2) = 155
                DigiLocY1(3) = 9
                DigiLocY1(4) = 139

                DigiLocX1(1) = 2
                DigiLocX1(2) = 154
                DigiLocX1(3) = 306
                DigiLocX1(4) = 458
                DigiLocX1(5) = 610

                SizeX(1) = 780
                SizeY(1) = 342

            Case 3
                ' These match the DigiSiteWidth and DigiSiteHeight defaults.
                DigiSiteWidth2 = 215
                DigiSiteHeight2 = 160

                DigiLocY1(1) = 24
                DigiLocY1(2) = 203
                DigiLocY1(3) = 9
                DigiLocY1(4) = 187

                DigiLocX1(1) = 2
                DigiLocX1(2) = 219
                DigiLocX1(3) = 436
                DigiLocX1(4) = 653
                DigiLocX1(5) = 870

                SizeX(1) = 1105
                SizeY(1) = 438

        End Select
    End Sub

    ''' <summary>
    ''' Reads the whole file as text in the system default encoding, so "GIF89" is found anywhere in
    ''' the content, not only at the start. A j of 1 to 4 sends the copy to a fixed file under
    ''' MyPath\Temp. Any other j keeps the input path with ".jpg" replaced by ".gif".
    ''' </summary>
    Public Function ChangeToGif(ByVal a As String, j As Integer) As String
        Dim ret As String

        Dim line As String
        line = ""

        Dim myReader As New System.IO.StreamReader(a, System.Text.Encoding.Default)
        line = myReader.ReadToEnd()
        myReader.Close()

        Dim SaveFile As String
        ' For example, with j = 7 the path "pic.jpg" gives "pic.gif". A path without ".jpg" gives
        ' a target equal to a, so the check below returns it uncopied.
        SaveFile = a.Replace(".jpg", ".gif")

        Select Case j
            Case 1
                SaveFile = MyPath & "\Temp\DigiGIF1.gif"
            Case 2
                SaveFile = MyPath & "\Temp\DigiGIF2.gif"
            Case 3
                SaveFile = MyPath & "\Temp\DigiGIF3.gif"
            Case 4
                SaveFile = MyPath & "\Temp\DigiGIF4.gif"
        End Select


        ' A file already at its target is left where it is: deleting the target would delete it.
        If line.Contains("GIF89") = True And SaveFile <> a Then

            If System.IO.File.Exists(SaveFile) Then
                ' The earlier copy is removed so FileCopy can write a fresh one. Repeated calls
                ' with the same j reuse one temp file, so a path returned earlier for that j then
                ' holds the newer content.
                Kill(SaveFile)
            End If

            FileCopy(a, SaveFile)

            ret = SaveFile
        Else
            ' Input without the marker, or already at its target, is returned unchanged and not
            ' copied.
            ret = a
        End If

        Return ret
    End Function

    Public Function CreateImage(ByVal filename As String) As Image
        ' The image reads from its stream while it lives, so the stream is a copy of the file in
        ' memory that stays with it, and the file itself is not held open.
        Dim fs As New System.IO.MemoryStream(System.IO.File.ReadAllBytes(filename))
        ' Image.FromStream throws if the bytes are not an image format GDI+ can read.
        Return Image.FromStream(fs)
    End Function


    Public Function NewNumber(ByVal j As Integer) As String
        ' The counter is shared module state and is only ever incremented here, so each call
        ' returns a name not handed out before in this run, starting at TempGIG1.gif.
        nCount = nCount + 1
        ' Str gives a positive number a leading space (Str(3) is " 3"), which Trim removes before
        ' it goes into the file name.
        Return MyPath & "\Temp\TempGIG" & Trim(Str(nCount)) & ".gif"
    End Function


End Module
