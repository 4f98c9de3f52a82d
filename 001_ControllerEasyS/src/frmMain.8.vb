Imports System.IO

Partial Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetDir()
        Call InitSet()
    End Sub

    ''' <summary>
    ''' Font.cfg: the font name on line 2k-1 and its size on line 2k for txFontk, k from 1 to 5.
    ''' Each box keeps its style. A missing file leaves the fonts as they are.
    ''' </summary>
    Private Sub FontRead()
        On Error Resume Next

        If File.Exists(Module1.DirConfig & "Font.cfg") = False Then
            Exit Sub
        End If

        Dim txFont As TextBox() = {txFont1, txFont2, txFont3, txFont4, txFont5}
        Dim fs As StreamReader = New StreamReader(Module1.DirConfig & "Font.cfg", System.Text.Encoding.Default)
        Dim s As String
        Dim FontName As String = ""
        Dim i As Int32 = 1

        Do
            s = fs.ReadLine()

            If s Is Nothing Or i > 10 Then
                Exit Do
            End If

            If i Mod 2 = 1 Then
                FontName = s
            Else
                txFont(i \ 2 - 1).Font = New Font(FontName, CSng(Val(s)), txFont(i \ 2 - 1).Font.Style)
            End If

            i = i + 1
        Loop

        fs.Close()
    End Sub

    ''' <summary>
    ''' Grad.cfg: a colour name on line k for the back colour of txFontk, k from 1 to 5, looked up
    ''' in Color_Kind and Color_Code. A missing file or an unknown name leaves the colour.
    ''' </summary>
    Private Sub GradRead()
        On Error Resume Next

        If File.Exists(Module1.DirConfig & "Grad.cfg") = False Then
            Exit Sub
        End If

        Dim txFont As TextBox() = {txFont1, txFont2, txFont3, txFont4, txFont5}
        Dim fs As StreamReader = New StreamReader(Module1.DirConfig & "Grad.cfg", System.Text.Encoding.Default)
        Dim s As String
        Dim i As Int32 = 1
        Dim j As Int32

        Do
            s = fs.ReadLine()

            If s Is Nothing Or i > 5 Then
                Exit Do
            End If

            For j = 1 To 141
                If s = Color_Kind(j) Then
                    txFont(i - 1).BackColor = Color_Code(j)
                    Exit For
                End If
            Next

            i = i + 1
        Loop

        fs.Close()
    End Sub

    ''' <summary>
    ''' The TX picture and the two logos from the files named in lbPicture, lbLogo1 and lbLogo2,
    ''' each only where its file exists; PicLogo shows the logo that stLogoS picks (3: none).
    ''' </summary>
    Private Sub SetInitPicture()
        If File.Exists(lbPicture.Text) = True Then
            LoadWallImage(lbPicture.Text)
            picTX.Image = WallImageX
        End If

        If File.Exists(lbLogo1.Text) = True Then
            LoadWallImage(lbLogo1.Text)
            PicLogo1.Image = WallImageX
        End If

        If File.Exists(lbLogo2.Text) = True Then
            LoadWallImage(lbLogo2.Text)
            PicLogo2.Image = WallImageX
        End If

        Select Case stLogoS
            Case 1
                PicLogo.Image = PicLogo1.Image
            Case 2
                PicLogo.Image = PicLogo2.Image
            Case 3
                PicLogo.Image = Nothing
        End Select
    End Sub

    '日本語
    Private Sub JPN()
        TabPage3.Text = "設定"
        TabPage1.Text = "送信"
        TabPage2.Text = "受信"
        TabPage8.Text = "スライド"
        tbWall.Text = "壁紙"
        TabPage4.Text = "デジサイ"
        TabPage7.Text = "HTML/動画"
        TabPage9.Text = "アニメ"
        TabPage10.Text = "その他/サーバー"
    End Sub

    'English
    Private Sub ENG()
        TabPage3.Text = "Setting"
        TabPage1.Text = "TX"
        TabPage2.Text = "RX"
        TabPage8.Text = "Slide"
        tbWall.Text = "Wall"
        TabPage4.Text = "DigiSite"
        TabPage7.Text = "HTML/Video"
        TabPage9.Text = "Animation"
        TabPage10.Text = "ETC/Server"
    End Sub

End Class
