Imports System.IO

Public Class FrmUserRXFolder
 
    Private Sub FrmUserRXFolder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens the form at the main form's top-left corner.
        Me.Left = frmMain.Left
        Me.Top = frmMain.Top

        Call LoadNotifyFolder()
        
    End Sub

    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.HelpRequest

    End Sub

    Private Sub BtSetFolder_Click(sender As Object, e As EventArgs) Handles BtSetFolder.Click

        Dim FilePath As String = DirConfig & "Notify.cfg"

        If TxUserFolder.Text <> "" Then
            ' Starts browsing at the current folder; an empty box leaves the dialog's default.
            FolderBrowserDialog1.SelectedPath = TxUserFolder.Text
        End If
        FolderBrowserDialog1.ShowNewFolderButton = False
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The stored path always ends in a backslash, e.g. C:\Data becomes C:\Data\.
            TxUserFolder.Text = FolderBrowserDialog1.SelectedPath & "\"
            DirNotify = TxUserFolder.Text
            ' False overwrites, so the file holds only the newest folder.
            Dim Fp As New StreamWriter(FilePath, False, System.Text.Encoding.Default)
            Fp.WriteLine(DirNotify)
            Fp.Close()
        End If

    End Sub

    ' The first line of Notify.cfg, as Set Folder writes it.
    Private Sub LoadNotifyFolder()

        Dim FilePath As String = DirConfig & "Notify.cfg"

        ' Without the file, DirNotify and the text box keep their current values.
        If File.Exists(FilePath) Then
            Dim Fp As New StreamReader(FilePath, System.Text.Encoding.Default)
            DirNotify = Fp.ReadLine()
            Fp.Close()
            TxUserFolder.Text = DirNotify
        End If

    End Sub
 
End Class
