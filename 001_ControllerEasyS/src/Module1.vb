Imports System.IO

''' <summary>
''' The folders and settings that InitSet and FrmUserRXFolder read and fill, and the table of
''' named colours that their colour names are looked up in.
''' </summary>
Module Module1
    '設定ファイル
    Public DirConfig As String              '<作業フォルダ>\Config\
    Public DirInit As String
    Public DirInitOld As String
    Public DirRXLoc As String
    Public Dirs As String                   'Sound.cfg
    Public NoControl As String
    Public DirNotify As String
    Public MyPathImg As String              '<作業フォルダ>\Img\
    Public SlideMenu As String

    'Init.cfg
    Public MyCall As String
    Public stLang As Integer                '1: 日本語
    Public stPGM As Integer                 '1: JTDX, 2: WSJT-X
    Public pJTDX As String
    Public pWSJTX As String
    Public pJS8Call As String
    Public NameFolder As String
    Public LogoFolder As String
    Public Logo1X As Integer
    Public Logo1Y As Integer
    Public PictureOriginal As String
    Public PSK_Path As String
    Public stSendHTML As Integer
    Public stMacroMenu As Integer
    Public stMyServer As Integer
    Public stLogoS As Integer               '1, 2: ロゴ 3: なし
    Public stControl As Integer

    'RXLoc.cfg, Wall.cfg
    Public rx1X As Integer
    Public rx1Y As Integer
    Public FolderIcon As String
    Public FolderWall As String
    Public StartColor1 As Color
    Public StartColor2 As Color
    Public StartColor3 As Color
    Public StartColor4 As Color
    Public StartColor5 As Color

    'HTML.cfg
    Public DirHTML0 As String
    Public DirHTML1 As String
    Public DirHTML2 As String
    Public VideoFolder As String
    Public MusicFolder As String
    Public DirSlideMenu As String

    'QSL.cfg
    Public dQSLOp As String
    Public dQSLBand As String
    Public dQSLMode As String
    Public dQSLBack As String
    Public dQSLRemarks1 As String
    Public dQSLRemarks2 As String
    Public dQSLRemarks3 As String
    Public dQSLOpacity As Integer
    Public dQSLFore As String
    Public dQSLData As String
    Public dQSLFont As String
    Public dQSLData1 As String
    Public dQSLData2 As String
    Public QSLX As Integer
    Public QSLY As Integer
    Public stQSL As Integer
    Public QSLCallX As Integer
    Public QSLCallY As Integer
    Public QSLCountryX As Integer
    Public QSLCountryY As Integer
    Public QSLRemarkX As Integer
    Public QSLRemarkY As Integer
    Public RXQSLX As Integer
    Public RXQSLY As Integer
    Public RXQSLWidth As Integer
    Public QSLM3X As Integer
    Public QSLM3Y As Integer
    Public QSLLogo As String
    Public QSLLogo1 As String
    Public QSLLogo2 As String
    Public QSLLogoX As Integer
    Public QSLLogoY As Integer
    Public QSLLogoWidth As Integer
    Public SlideLeft As Integer
    Public SlideUpper As Integer
    Public SlideWidth As Integer
    Public QSLForm As String
    Public stBackWall As Integer
    Public stQSLLogo As Integer
    Public QSLForeColor As Color
    Public QSLBackColor As Color
    Public QSLDataColor As Color

    'QSLFont.cfg
    Public QSLCall As String
    Public CallFont As String
    Public CallFColor As String
    Public CallBColor As String
    Public CallSize As Single
    Public CallBWidth As Integer
    Public CountryFont As String
    Public CountryFColor As String
    Public CountryBColor As String
    Public CountrySize As Single
    Public CountryBWidth As Integer
    Public RemarkFont As String
    Public RemarkFColor As String
    Public RemarkBColor As String
    Public RemarkSize As Single
    Public RemarkBWidth As Integer

    'EZPix.cfg
    Public AnimeFolder As String

    '色の名前と色 (1 to 141)
    Public Color_Kind(141) As String
    Public Color_Code(141) As Color

    Public WallImageX As Image

    ''' <summary>
    ''' Sets the folders under the working folder and fills Color_Kind and Color_Code with the
    ''' named colours, Transparent to YellowGreen, at indexes 1 to 141.
    ''' </summary>
    Public Sub SetDir()
        Dim MyPath As String = Directory.GetCurrentDirectory()
        DirConfig = MyPath & "\Config\"
        DirInit = DirConfig & "Init.cfg"
        DirInitOld = DirConfig & "InitOld.cfg"
        DirRXLoc = DirConfig & "RXLoc.cfg"
        Dirs = DirConfig & "Sound.cfg"
        NoControl = DirConfig & "NoControl.cfg"
        MyPathImg = MyPath & "\Img\"
        SlideMenu = MyPath & "\SlideMenu"

        Dim i As Integer = 0
        For Each kind As KnownColor In [Enum].GetValues(GetType(KnownColor))
            If kind >= KnownColor.Transparent And kind <= KnownColor.YellowGreen Then
                i = i + 1
                Color_Kind(i) = kind.ToString()
                Color_Code(i) = Color.FromKnownColor(kind)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads an image into WallImageX as a copy, so the file is not kept open.
    ''' </summary>
    Public Sub LoadWallImage(ByVal FileName As String)
        Dim fs As New FileStream(FileName, FileMode.Open, FileAccess.Read)
        Dim img As Image = Image.FromStream(fs)
        WallImageX = New Bitmap(img)
        img.Dispose()
        fs.Close()
    End Sub
End Module
