Imports System.Drawing.Imaging
Imports System.Reflection
Imports System.Text
Imports ImageDigiSite

''' <summary>
''' The jobs of ImageDigiSite, run through the program's own default forms in a working folder
''' made for each test.
''' </summary>
Public Class ImageDigiSiteTests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "digisite-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Server As New LoopbackServer()

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Server.Dispose()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub

    Private Shared ReadOnly Property Forms As Global.ImageDigiSite.My.MyProject.MyForms
        Get
            Return Global.ImageDigiSite.My.MyProject.Forms
        End Get
    End Property

    Private Sub WriteFile(name As String, ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(Folder, name), lines, Encoding.Default)
    End Sub

    Private Function ReadFile(name As String) As String()
        Return File.ReadAllLines(Path.Combine(Folder, name), Encoding.Default)
    End Function

    Private Function StartMain() As FrmMain
        Dim main As FrmMain = Forms.FrmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Private Shared Function Items(box As ComboBox) As String()
        Return box.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    Private Shared Function ImageBytes(format As ImageFormat, width As Integer, height As Integer) As Byte()
        Using bmp As New Bitmap(width, height), stream As New MemoryStream()
            bmp.Save(stream, format)
            Return stream.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub StartFillsTheListsFromTheTwoFiles()
        WriteFile("myDigiSiteName.txt", "Home", "Club", "Portable")
        WriteFile("DigiSite.txt", "JA1AAA,http://a/1.gif,2026/01/01,Mine", "JA2BBB,http://b/2.gif,2026/02/01,Server")

        Dim main As FrmMain = StartMain()

        Assert.Equal({"Home", "Club", "Portable"}, Items(main.CmbStation))
        For Each box As ComboBox In {main.CmbDigi1, main.CmbDigi2, main.CmbDigi3, main.CmbDigi4}
            Assert.Equal({"JA1AAA", "JA2BBB"}, Items(box))
        Next
        Assert.Equal(2, DigiSiteMax)
        Assert.Equal("http://b/2.gif", HisDigiSite(2))
        Assert.True(Directory.Exists(Path.Combine(Folder, "Temp")))
    End Sub

    <Fact>
    Public Sub MenuSavesTheTenNamesAndRefillsTheStations()
        WriteFile("myDigiSiteName.txt", "N0", "N1", "N2", "N3", "N4", "N5", "N6", "N7", "N8", "N9")
        Dim main As FrmMain = StartMain()

        main.BtMenu.PerformClick()
        Dim menu As FrmMenu = Forms.FrmMenu
        Assert.Equal("N3", menu.TxL3.Text)
        menu.TxL3.Text = "Mobile"
        menu.Button1.PerformClick()

        Dim expected = {"N0", "N1", "N2", "Mobile", "N4", "N5", "N6", "N7", "N8", "N9"}
        Assert.Equal(expected, ReadFile("myDigiSiteName.txt"))
        Assert.Equal(expected, Items(main.CmbStation))
    End Sub

    <Fact>
    Public Sub UpdateMarksChangeNewAndNotAppliedAndMerges()
        WriteFile("DigiSite.txt",
                  "JA1AAA,http://old/1,2026/01/01,Mine",
                  "JA2BBB,http://old/2,2026/01/01,Server",
                  "JA3CCC,http://old/3,2026/05/01,Server",
                  "JA5EEE,http://old/5,2026/01/01,NoChange")
        Server.Files("DigiSiteUpdate.txt") = Encoding.Default.GetBytes(String.Join(vbCrLf,
                  "JA1AAA,http://new/1,2026/06/01,Server",
                  "JA2BBB,http://new/2,2026/06/01,Server",
                  "JA3CCC,http://new/3,2026/02/01,Server",
                  "JA4DDD,http://new/4,2026/06/01,Server",
                  "JA5EEE,http://new/5,2026/06/01,Server"))
        dDigiSiteUpdate = Server.Url & "DigiSiteUpdate.txt"
        Dim main As FrmMain = StartMain()

        main.BtUpdate.PerformClick()
        Dim update As FrmUpdate = Forms.FrmUpdate
        Assert.Equal(5, update.LstUpdate.Items.Count)
        update.Button80.PerformClick()

        Assert.Equal({"JA1AAA:9: Not Applied", "JA2BBB:1: Change", "JA3CCC:9: Not Applied", "JA4DDD:2: New", "JA5EEE:9: Not Applied"},
                     update.LstCheck.Items.Cast(Of String)().ToArray())
        Assert.Equal({"JA1AAA,http://old/1,2026/01/01,Mine",
                      "JA2BBB,http://new/2,2026/06/01,Server",
                      "JA3CCC,http://old/3,2026/05/01,Server",
                      "JA5EEE,http://old/5,2026/01/01,NoChange",
                      "JA4DDD,http://new/4,2026/06/01,Server"}, ReadFile("DigiSite.txt"))
        Assert.Equal({"JA1AAA", "JA2BBB", "JA3CCC", "JA5EEE", "JA4DDD"}, Items(main.CmbDigi4))
    End Sub

    <Fact>
    Public Sub UpdateReadsTheSavedListWhenTheDownloadFails()
        Directory.CreateDirectory(Path.Combine(Folder, "Temp"))
        WriteFile(Path.Combine("Temp", "DigiSiteUpdate.txt"), "JA7GGG,http://saved/7,2026/03/01,Server", "short,line")
        dDigiSiteUpdate = Server.Url & "missing.txt"
        Dim main As FrmMain = StartMain()

        main.BtUpdate.PerformClick()

        Assert.Equal({"JA7GGG,http://saved/7,2026/03/01,Server"}, Forms.FrmUpdate.LstUpdate.Items.Cast(Of String)().ToArray())
        Assert.Equal(1, UpdateMax)
    End Sub

    <Fact>
    Public Sub AStationsImageIsShownInItsSlot()
        Dim gif As Byte() = ImageBytes(ImageFormat.Gif, 40, 30)
        gif(4) = AscW("9"c)
        Server.Files("a.gif") = gif
        Server.Files("b.png") = ImageBytes(ImageFormat.Png, 64, 48)
        WriteFile("DigiSite.txt",
                  "JA1AAA," & Server.Url & "a.gif,2026/01/01,Server",
                  "JA2BBB," & Server.Url & "b.png,2026/01/01,Server",
                  "JA3CCC," & Server.Url & "gone.png,2026/01/01,Server")
        Dim main As FrmMain = StartMain()

        main.CmbDigi1.SelectedIndex = 0
        main.CmbDigi2.SelectedIndex = 1
        main.CmbDigi3.SelectedIndex = 2

        Assert.True(File.Exists(Path.Combine(Folder, "Temp", "DigiGIF1.gif")))
        Assert.Equal(New Size(40, 30), main.PicDigi1.Image.Size)
        Assert.Same(DigiImg1, main.PicDigi1.Image)
        Assert.False(File.Exists(Path.Combine(Folder, "Temp", "DigiGIF2.gif")))
        Assert.Equal(New Size(64, 48), main.PicDigi2.Image.Size)
        Assert.Null(main.PicDigi3.Image)

        ' A GIF89 file already at its target, outside the four slots, stays where it is.
        Dim own As String = Path.Combine(Folder, "Temp", "own.gif")
        File.WriteAllBytes(own, gif)
        Assert.Equal(own, ChangeToGif(own, 0))
        Assert.True(File.Exists(own))
    End Sub

    <Fact>
    Public Sub ImageWindowKeepsTheAspectRatioStepsByTwentyAndRemembersItself()
        Dim main As FrmMain = StartMain()
        DigiImg2 = New Bitmap(400, 300)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.PicDigi2, {EventArgs.Empty})

        Dim view As FrmImage = Forms.FrmImage
        Assert.Equal(2, stImage)
        Assert.Same(DigiImg2, view.PictureBox1.Image)
        Dim width As Integer = view.Width
        Assert.InRange(view.Height, CInt(width * 0.75) + 37, CInt(width * 0.75) + 39)

        Dim ratio As Single = view.Height / view.Width
        GetType(Control).GetMethod("OnMouseWheel", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120)})
        Assert.Equal(width + 20, view.Width)
        Assert.InRange(view.Height, CInt((width + 20) * ratio) - 1, CInt((width + 20) * ratio) + 1)
        view.Left = 120
        view.Close()

        Assert.Equal({"120", CStr(width + 20)}, {ReadFile("myImage.txt")(0), ReadFile("myImage.txt")(2)})
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.PicDigi2, {EventArgs.Empty})
        Assert.Equal(120, Forms.FrmImage.Left)
        Assert.Equal(width + 20, Forms.FrmImage.Width)
    End Sub
End Class
