Imports System.IO
Imports System.Text
Imports System.Net
Public Class FrmMain

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MyPath = Directory.GetCurrentDirectory()
        NewDigiSite = MyPath & "\DigiSite.txt"
        NewDigiSiteUpdate = MyPath & "\Temp\DigiSiteUpdate.txt"
        Directory.CreateDirectory(MyPath & "\Temp")
        Me.Text = title

        Call LoadDigiSiteName()
        Call LoadDigiSite()

        Call SetLocation(3)
        PicDigi1.SetBounds(DigiLocX1(1), DigiLocY1(1), DigiSiteWidth2, DigiSiteHeight2)
        PicDigi2.SetBounds(DigiLocX1(2), DigiLocY1(1), DigiSiteWidth2, DigiSiteHeight2)
        PicDigi3.SetBounds(DigiLocX1(3), DigiLocY1(1), DigiSiteWidth2, DigiSiteHeight2)
        PicDigi4.SetBounds(DigiLocX1(4), DigiLocY1(1), DigiSiteWidth2, DigiSiteHeight2)
        Me.Size = New Size(SizeX(1), SizeY(1))
    End Sub

    ' myDigiSiteName.txt, written by FrmMenu: one name a line.
    Private Sub LoadDigiSiteName()
        Dim FILENAME As String = MyPath & "\myDigiSiteName.txt"
        Dim line As String
        Dim i As Integer

        CmbStation.Items.Clear()
        If File.Exists(FILENAME) = True Then
            Dim sr As New StreamReader(FILENAME, Encoding.Default)
            line = sr.ReadLine
            Do Until line Is Nothing OrElse i > 9
                DigiSiteName(i) = line
                CmbStation.Items.Add(line)
                i += 1
                line = sr.ReadLine
            Loop
            sr.Close()
        End If
    End Sub

    ' DigiSite.txt, written by FrmUpdate: call,URL,date,base a line, kept from index 1.
    Private Sub LoadDigiSite()
        Dim Temp As String
        Dim Value() As String

        DigiSiteMax = 0
        CmbDigi1.Items.Clear()
        CmbDigi2.Items.Clear()
        CmbDigi3.Items.Clear()
        CmbDigi4.Items.Clear()
        If File.Exists(NewDigiSite) = True Then
            Dim sr As New StreamReader(NewDigiSite, Encoding.Default)
            Temp = sr.ReadLine
            Do Until Temp Is Nothing OrElse DigiSiteMax >= UBound(CallDigiSite)
                Value = Temp.Split(",")
                If Value.Length >= 4 Then
                    DigiSiteMax += 1
                    CallDigiSite(DigiSiteMax) = Value(0)
                    HisDigiSite(DigiSiteMax) = Value(1)
                    DigiSiteUpdate(DigiSiteMax) = Value(2)
                    DigiSiteBase(DigiSiteMax) = Value(3)

                    CmbDigi1.Items.Add(Value(0))
                    CmbDigi2.Items.Add(Value(0))
                    CmbDigi3.Items.Add(Value(0))
                    CmbDigi4.Items.Add(Value(0))
                End If
                Temp = sr.ReadLine
            Loop
            sr.Close()
        End If
    End Sub

    Private Sub BtMenu_Click(sender As Object, e As EventArgs) Handles BtMenu.Click
        FrmMenu.Show()
    End Sub

    Private Sub BtUpdate_Click(sender As Object, e As EventArgs) Handles BtUpdate.Click
        FrmUpdate.Show()
    End Sub

    Private Sub CmbDigi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbDigi1.SelectedIndexChanged, CmbDigi2.SelectedIndexChanged, CmbDigi3.SelectedIndexChanged, CmbDigi4.SelectedIndexChanged
        Dim N As Integer = Array.IndexOf(New ComboBox() {Nothing, CmbDigi1, CmbDigi2, CmbDigi3, CmbDigi4}, sender)
        Call ShowDigiSite(N, CType(sender, ComboBox).SelectedIndex + 1)
    End Sub

    ' Downloads the DigiSite image of entry No into slot N; a failed download leaves the slot.
    Private Sub ShowDigiSite(ByVal N As Integer, ByVal No As Integer)
        Dim FileName As String = NewNumber(N)
        Try
            Using client As WebClient = New WebClient
                client.DownloadFile(HisDigiSite(No), FileName)
            End Using
        Catch ex As Exception
            Exit Sub
        End Try

        Dim img As Image = CreateImage(ChangeToGif(FileName, N))
        Select Case N
            Case 1
                DigiImg1 = img
                PicDigi1.Image = DigiImg1
            Case 2
                DigiImg2 = img
                PicDigi2.Image = DigiImg2
            Case 3
                DigiImg3 = img
                PicDigi3.Image = DigiImg3
            Case 4
                DigiImg4 = img
                PicDigi4.Image = DigiImg4
        End Select
    End Sub

    Private Sub PicDigi_Click(sender As Object, e As EventArgs) Handles PicDigi1.Click, PicDigi2.Click, PicDigi3.Click, PicDigi4.Click
        stImage = Array.IndexOf(New PictureBox() {Nothing, PicDigi1, PicDigi2, PicDigi3, PicDigi4}, sender)
        FrmImage.Show()
    End Sub

End Class
