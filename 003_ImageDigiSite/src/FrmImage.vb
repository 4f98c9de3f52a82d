' Shows one of eleven shared images, picked by stImage, in a form whose position and size are kept
' in myImage.txt under MyPath. Load reads that file, sizes the form to the chosen image's
' height-to-width ratio, and moves the cursor to the form's centre. The mouse wheel and manual
' resizing keep X_original up to date. Closing writes Left, Top, X_original and Y_Original back as
' the four lines the next Load reads, then puts the cursor back where it was before Load.
Imports System.IO

Public Class FrmImage
    ''' <summary>
    ''' Set to 0 at the start of Load and to 1 at its end, so ResizeEnd ignores size changes made
    ''' while Load is still laying out the form.
    ''' </summary>
    Private stP As Integer
    Private Sub FrmImage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SH As Integer
        Dim SW As Integer
        SH = Screen.PrimaryScreen.Bounds.Height
        SW = Screen.PrimaryScreen.Bounds.Width
        stP = 0
        ' The first four lines are read as Left, Top, Width and Height, in the order FormClosing
        ' writes them. Any further lines are read and ignored, and Val turns non-numeric text into
        ' 0.
        Dim FILENAME As String = MyPath & "\myImage.txt"
        Dim reader As StreamReader
        Dim line As String
        Dim Count As Integer
        Count = 0
        If System.IO.File.Exists(FILENAME) Then
            reader = New StreamReader(FILENAME, System.Text.Encoding.Default)
            Do
                line = reader.ReadLine
                If line Is Nothing Then Exit Do
                Count = Count + 1
                If Count = 1 Then Me.Left = Val(line)
                If Count = 2 Then Me.Top = Val(line)
                If Count = 3 Then Me.Width = Val(line)
                If Count = 4 Then Me.Height = Val(line)
            Loop
            reader.Close()
        End If

        ' Saved so FormClosing can put the cursor back after Load moves it to the form's centre.
        old_x = Cursor.Position.X
        old_y = Cursor.Position.Y


        ' From here any failing step, such as reading the size of an image that is Nothing, is
        ' skipped and the next line runs.
        On Error Resume Next
        Dim W As Integer
        Dim H As Integer
        Dim OH As Single

        ' Every case applies the same rule to its own image. The width defaults to 300 when it is
        ' 0 or less, and the height is the image's height-to-width ratio times the width, plus 38.
        ' For an 800 by 600 image at width 400, OH is 0.75 and H is 338. A stImage outside 0 to 10
        ' matches no case, leaving W and H at 0.
        Select Case stImage
            Case 0
                PictureBox1.Image = DigiImg
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg.Height / DigiImg.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    ' The width is cut here, and the height to the screen below: with SH 1080 and
                    ' OH 2, W = 540.
                    W = SH / OH
                End If

            Case 1
                PictureBox1.Image = DigiImg1
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg1.Height / DigiImg1.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 2
                PictureBox1.Image = DigiImg2
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg2.Height / DigiImg2.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 3
                PictureBox1.Image = DigiImg3
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg3.Height / DigiImg3.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 4
                PictureBox1.Image = DigiImg4
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg4.Height / DigiImg4.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 5
                PictureBox1.Image = DigiImg5
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg5.Height / DigiImg5.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 6
                PictureBox1.Image = DigiImg6
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg6.Height / DigiImg6.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 7
                PictureBox1.Image = DigiImg7
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg7.Height / DigiImg7.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 8
                PictureBox1.Image = DigiImg8
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg8.Height / DigiImg8.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 9
                PictureBox1.Image = DigiImg9
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg9.Height / DigiImg9.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

            Case 10
                PictureBox1.Image = DigiImg10
                If Me.Width <= 0 Then Me.Width = 300
                W = Me.Width
                OH = DigiImg10.Height / DigiImg10.Width
                H = OH * Me.Width + 38
                If H > SH Then
                    W = SH / OH
                End If

        End Select
        ' Only a clipped height changes here, because the case already cut W so that W times OH
        ' equals SH.
        If H > SH Then H = SH
        Me.Height = H
        Me.Width = W
        ' Centres the cursor on the newly sized form. stP then enables ResizeEnd handling.
        Cursor.Position = New Point(Me.Left + Me.Width / 2, Me.Top + Me.Height / 2)
        stP = 1
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        On Error Resume Next
        Dim writer As StreamWriter
        ' Only Left and Top are written here. Me.Close then raises FormClosing, which rewrites the
        ' same file with four lines, so the file ends up holding those four.
        writer = New StreamWriter(MyPath & "\myImage.txt", False, System.Text.Encoding.Default)
        writer.WriteLine(Me.Left)
        writer.WriteLine(Me.Top)
        writer.Close()
        Me.Close()
    End Sub

    Private Sub FrmImage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next


        ' X_original becomes the third line, which the next Load reads as Width. A value of 0 or
        ' less is replaced by the current width.
        If X_original <= 0 Then X_original = Me.Width
        Dim writer As StreamWriter
        writer = New StreamWriter(MyPath & "\myImage.txt", False, System.Text.Encoding.Default)
        writer.WriteLine(Me.Left)
        writer.WriteLine(Me.Top)
        writer.WriteLine(X_original)
        writer.WriteLine(Y_Original)
        writer.Close()
        Cursor.Position = New Point(old_x, old_y)
    End Sub

    Private Sub FrmImage_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        On Error Resume Next

        Dim OH As Single
        ' The ratio is taken before resizing, so each 20-pixel step keeps it. A 400 by 300 form
        ' (OH 0.75) becomes 420 by 315 on a forward turn and 380 by 285 otherwise. A Delta of 0
        ' takes the shrinking branch.
        OH = Me.Height / Me.Width
        If OH < 1 Then
            X_original = Me.Width

        End If
        If X_original <= 0 Then X_original = Me.Width
        Dim DL As Integer
        DL = 20
        If e.Delta > 0 Then
            Me.Width = Me.Width + DL
            Me.Height = Me.Width * OH
        Else
            Me.Width = Me.Width - DL
            Me.Height = Me.Width * OH
        End If
        ' The new width is stored whatever the ratio, so closing saves it as the next width.
        X_original = Me.Width
    End Sub

    Private Sub FrmImage_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If stP = 0 Then Exit Sub
        Dim OH As Single

        OH = Me.Height / Me.Width
        ' Only forms wider than they are tall update X_original here. Taller ones keep the stored
        ' value unless it is 0 or less.
        If OH < 1 Then
            X_original = Me.Width
        End If
        If X_original <= 0 Then X_original = Me.Width
    End Sub
End Class
