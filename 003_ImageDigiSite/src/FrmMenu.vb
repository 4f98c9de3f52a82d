' Lets the user rename the ten stations in DigiSiteName. Loading fills ten text boxes from the
' array. The button copies them back, rebuilds FrmMain's CmbStation list, rewrites the names file,
' then closes the form.
Imports System.IO
Imports System.Text

Public Class FrmMenu

  Private Sub FrmMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim i As Integer
    ' Opens at FrmMain's position and stays on top so it is not hidden behind it.
    Me.Top = FrmMain.Top
    Me.Left = FrmMain.Left
    Me.TopMost = True
    ' Index i goes to the text box ending in digit i.
    For i = 0 To 9
      Select Case i
        Case 0
          Me.TxL0.Text = DigiSiteName(0)
        Case 1
          Me.TxL1.Text = DigiSiteName(1)
        Case 2
          Me.TxL2.Text = DigiSiteName(2)
        Case 3
          Me.TxL3.Text = DigiSiteName(3)
        Case 4
          Me.TxL4.Text = DigiSiteName(4)
        Case 5
          Me.TxL5.Text = DigiSiteName(5)
        Case 6
          Me.TxL6.Text = DigiSiteName(6)
        Case 7
          Me.TxL7.Text = DigiSiteName(7)
        Case 8
          Me.TxL8.Text = DigiSiteName(8)
        Case 9
          Me.TxL9.Text = DigiSiteName(9)
      End Select
    Next
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Dim i As Integer
    ' update name of menu
    DigiSiteName(0) = Me.TxL0.Text
    DigiSiteName(1) = Me.TxL1.Text
    DigiSiteName(2) = Me.TxL2.Text
    DigiSiteName(3) = Me.TxL3.Text
    DigiSiteName(4) = Me.TxL4.Text
    DigiSiteName(5) = Me.TxL5.Text
    DigiSiteName(6) = Me.TxL6.Text
    DigiSiteName(7) = Me.TxL7.Text
    DigiSiteName(8) = Me.TxL8.Text
    DigiSiteName(9) = Me.TxL9.Text

    FrmMain.CmbStation.Items.Clear()
    ' False overwrites rather than appends, so the file ends up holding only the ten current
    ' names, one per line.
    Dim file As New System.IO.StreamWriter(MyPath & "\myDigiSiteName.txt", False, System.Text.Encoding.Default)
    For i = 0 To 9
      ' Combo item i, DigiSiteName(i) and file line i stay in the same order.
      FrmMain.CmbStation.Items.Add(DigiSiteName(i))
      file.WriteLine(DigiSiteName(i))
    Next
    file.Close()
    Me.Close()
  End Sub

End Class
