Imports System.Drawing.Imaging
Imports System.Text
Imports Controller_EasyS

''' <summary>
''' frmMain's start with the saved settings of a Config folder made by each test, and the Notify
''' RX folder screen, both as the program makes them.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "easys-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "Config"))
        Directory.CreateDirectory(Path.Combine(Folder, "Img"))
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub

    Private Shared ReadOnly Property Forms As Global.Controller_EasyS.My.MyProject.MyForms
        Get
            Return Global.Controller_EasyS.My.MyProject.Forms
        End Get
    End Property

    Private Sub WriteConfig(name As String, ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(Folder, "Config", name), lines, Encoding.Default)
    End Sub

    ' Writes a settings file whose line n holds values(n); lines not given are blank.
    Private Sub WriteNumbered(name As String, values As Dictionary(Of Integer, String))
        Dim lines(values.Keys.Max() - 1) As String
        For Each pair In values
            lines(pair.Key - 1) = pair.Value
        Next
        WriteConfig(name, lines.Select(Function(line) If(line, "")).ToArray())
    End Sub

    Private Function SaveImage(name As String) As String
        Dim file As String = Path.Combine(Folder, "Img", name)
        Using bmp As New Bitmap(16, 12)
            bmp.Save(file, ImageFormat.Jpeg)
        End Using
        Return file
    End Function

    Private Function StartMain() As frmMain
        Dim main As frmMain = Forms.frmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    <Fact>
    Public Sub StartShowsTheInitFileInItsControls()
        WriteNumbered("Init.cfg", New Dictionary(Of Integer, String) From {
            {1, "JA1ABC"}, {2, "1"}, {3, "7.041"}, {4, "2"}, {8, "/jtdx/log"}, {9, "/wsjtx/log"},
            {12, SaveImage("logo1.jpg")}, {13, SaveImage("logo2.jpg")}, {14, SaveImage("tx.jpg")},
            {17, "0"}, {18, "1"}, {24, "120"}, {25, "90"}, {52, "3"}, {65, "2"}})
        WriteConfig("InitOld.cfg", "JH2OLD")

        Dim main As frmMain = StartMain()

        Assert.Equal("JA1ABC", main.txMyCall.Text)
        Assert.Equal("JA1ABC", QSLCall)
        Assert.True(main.ckLang.Checked)
        Assert.Equal("送信", main.TabPage1.Text)
        Assert.Equal("設定", main.TabPage3.Text)
        Assert.Equal("7.041", main.cmbFreq.Text)
        Assert.True(main.rWSJT.Checked)
        Assert.Equal("/wsjtx/log", main.txLogDir.Text)
        Assert.False(main.ckExp.Checked)
        Assert.True(main.ckUTC.Checked)
        Assert.Equal(New Size(120, 90), main.PicLogo.Size)
        Assert.True(main.Macro3.Checked)
        Assert.Equal(3, stMacroMenu)
        Assert.True(main.rLogo2.Checked)
        Assert.NotNull(main.PicLogo2.Image)
        Assert.Same(main.PicLogo2.Image, main.PicLogo.Image)
        Assert.NotNull(main.picTX.Image)
    End Sub

    <Fact>
    Public Sub StartReadsTheOlderInitFileWhenTheCurrentOneIsMissing()
        WriteNumbered("InitOld.cfg", New Dictionary(Of Integer, String) From {
            {1, "JH2XYZ"}, {2, "0"}, {4, "1"}, {8, "/jtdx/log"}, {24, ""}, {25, "0"}, {65, ""}})

        Dim main As frmMain = StartMain()

        Assert.Equal("JH2XYZ", main.txMyCall.Text)
        Assert.False(main.ckLang.Checked)
        Assert.Equal("TX", main.TabPage1.Text)
        Assert.True(main.rJTDX.Checked)
        Assert.Equal("/jtdx/log", main.txLogDir.Text)
        Assert.Equal(New Size(70, 70), main.PicLogo.Size)
        Assert.True(main.rLogo3.Checked)
        Assert.Null(main.PicLogo.Image)
    End Sub

    <Fact>
    Public Sub StartReadsTheOtherSettingsFiles()
        WriteConfig("Init.cfg", "JA1ABC", "0", "14.074")
        WriteConfig("RXLoc.cfg", "100", "200", "320", "240")
        WriteConfig("Wall.cfg", "Red", "Blue", "Green", "Yellow", "White", "", "1", "11")
        WriteConfig("CQ.txt", "CQ CQ", "de JA1ABC")
        WriteNumbered("HTML.cfg", New Dictionary(Of Integer, String) From {{3, "My page"}, {12, "/html/zero"}, {23, "0"}})
        WriteNumbered("QSL.cfg", New Dictionary(Of Integer, String) From {{9, "Yellow"}, {31, "5"}, {32, "300"}, {37, "Format A"}})
        WriteNumbered("QSLFont.cfg", New Dictionary(Of Integer, String) From {
            {1, "Arial"}, {2, "Red"}, {3, "Black"}, {4, "20"}, {6, "Arial"}, {7, "Blue"}, {8, "Green"}, {9, "11"}, {16, "JA1QSL"}})
        WriteNumbered("EZPix.cfg", New Dictionary(Of Integer, String) From {{1, "1"}, {2, "/ez/pix"}, {9, "50.313"}})
        SaveImage("wall1.jpg")
        SaveImage("icon1.jpg")

        Dim main As frmMain = StartMain()

        Assert.Equal({100, 200}, {rx1X, rx1Y})
        Assert.Equal(New Size(320, 240), main.PicRX.Size)
        Assert.Equal({Color.Red, Color.Blue, Color.Green, Color.Yellow, Color.White}, {StartColor1, StartColor2, StartColor3, StartColor4, StartColor5})
        Assert.Equal("CQ CQ" & Environment.NewLine & "de JA1ABC" & Environment.NewLine, main.txMsg1.Text)
        Assert.Equal({"My page", "My page"}, {main.lbTitle.Text, main.txSave.Text})
        Assert.True(main.rUser0.Checked)
        Assert.Equal("/html/zero", main.txTemplate.Text)
        Assert.Equal(SlideMenu & "\0-Default", main.txSlideMenu.Text)
        Assert.Equal(Color.Yellow, QSLForeColor)
        Assert.Equal({50, 300}, {QSLLogoX, QSLLogoY})
        Assert.Equal("Format A", main.cmbFormat.Text)
        Assert.Equal(20.0F, main.txQSLCall.Font.Size)
        Assert.Equal({Color.Red, Color.Black}, {main.txQSLCall.ForeColor, main.txQSLCall.BackColor})
        Assert.Equal(11.0F, main.txQSLCountry.Font.Size)
        Assert.Equal({Color.Blue, Color.Green}, {main.txQSLCountry.ForeColor, main.txQSLCountry.BackColor})
        Assert.Equal("JA1QSL", QSLCall)
        Assert.True(main.ckEZPix.Checked)
        Assert.Equal("/ez/pix", main.txEZPix.Text)
        Assert.Equal("50.313", main.cmbFreq.Text)
        Assert.NotNull(main.picWall1.Image)
        Assert.NotNull(main.picIcon1.Image)
        Assert.NotNull(main.picTXW.Image)
        Assert.NotNull(main.picTXY.Image)
        Assert.Null(main.picWall2.Image)
    End Sub

    <Fact>
    Public Sub StartSetsTheFontsAndBackColoursOfTheFiveBoxes()
        WriteConfig("Font.cfg", "Arial", "14", "Arial", "16", "Arial", "0")
        WriteConfig("Grad.cfg", "Red", "NoSuchColour", "Blue")
        Dim main As frmMain = Forms.frmMain
        Dim style As FontStyle = main.txFont1.Font.Style
        Dim size3 As Single = main.txFont3.Font.Size
        Dim back2 As Color = main.txFont2.BackColor

        StartMain()

        Assert.Equal(14.0F, main.txFont1.Font.Size)
        Assert.Equal(style, main.txFont1.Font.Style)
        Assert.Equal(16.0F, main.txFont2.Font.Size)
        Assert.Equal(size3, main.txFont3.Font.Size)
        Assert.Equal(Color.Red, main.txFont1.BackColor)
        Assert.Equal(back2, main.txFont2.BackColor)
        Assert.Equal(Color.Blue, main.txFont3.BackColor)
    End Sub

    <Fact>
    Public Sub NotifyFolderScreenShowsTheSavedFolder()
        WriteConfig("Notify.cfg", "/home/ham/notify\")
        StartMain()

        Dim screen As FrmUserRXFolder = Forms.FrmUserRXFolder
        screen.Show()

        Assert.Equal("/home/ham/notify\", screen.TxUserFolder.Text)
        Assert.Equal("/home/ham/notify\", DirNotify)
    End Sub
End Class
