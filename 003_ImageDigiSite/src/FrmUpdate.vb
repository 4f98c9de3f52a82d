' Downloads a comma-separated update list when the form opens and loads its rows into update
' arrays shared with the rest of the program. On a button click it merges those rows into the
' shared site arrays. The click first classifies each update row against the current list, then
' applies changes and additions in a second pass, and finally rewrites the site file and the four
' main-form combo boxes. The load must run first, since the click walks only the UpdateMax rows
' that the load stored.
Imports System.IO
Imports System.Text
Imports System.Net
Public Class FrmUpdate


    Private Sub FrmUpdate_Load(sender As Object, e As EventArgs) Handles Me.Load
        Top = FrmMain.Top
        Left = FrmMain.Left

        LstUpdate.Items.Clear()

        Label1.Text = DigiSiteMax


        ' Any download failure is swallowed, so a file already at NewDigiSiteUpdate from an
        ' earlier run, if there is one, is read below instead.
        Try
            Using client As WebClient = New WebClient
                client.Encoding = Encoding.Default
                Dim data As Byte() = client.DownloadData(dDigiSiteUpdate)
                File.WriteAllBytes(NewDigiSiteUpdate, data)
            End Using
        Catch ex As Exception
            Err.Clear()
        End Try

        Dim sr As StreamReader
        Dim Temp As String
        Dim Value() As String

        Dim max As Integer

        max = 1
        ' A list with no row, or none at all, leaves no update from an earlier opening.
        UpdateMax = 0

        If System.IO.File.Exists(NewDigiSiteUpdate) = True Then
            sr = New StreamReader(NewDigiSiteUpdate, Encoding.Default)

            Temp = sr.ReadLine

            Dim capacity As Integer = UpdateCapacity()

            ' Rows fill indexes from 1, and the loop stops once max passes the smallest array
            ' bound; with every bound at 100, only rows 1 to 100 are kept.
            Do Until Temp Is Nothing OrElse max > capacity
                Value = Temp.Split(",")

                ' Rows with fewer than four comma fields are neither listed nor given an index,
                ' and fields after the fourth are ignored.
                If Value.Length >= 4 Then
                    LstUpdate.Items.Add(Temp)

                    CallUpdateData(max) = Value(0)
                    DigiSiteURLUpdateData(max) = Value(1)
                    DateUpdateData(max) = Value(2)
                    BaseUpdateData(max) = Value(3)

                    UpdateMax = max
                    max += 1
                End If
                Temp = sr.ReadLine
            Loop
            sr.Close()

        End If

        Label129.Text = UpdateMax


    End Sub


    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        LstCheck.Items.Clear()

        Dim MaxNo As Integer
        Dim No2 As Integer
        Dim No As Integer
        MaxNo = UpdateMax
        No = 1

        ' The status for each row is 1 to replace a matched entry, 2 to append a new one, or 9 to
        ' leave the matched entry alone.
        Do Until No > MaxNo
            UpdateStatus(No) = 0
            UpdateStatusNo(No) = 0

            No2 = 1
            Do Until No2 > DigiSiteMax
                If CallUpdateData(No) = CallDigiSite(No2) Then
                    ' An update no older than the entry replaces it, unless the entry's base is
                    ' Mine or NoChange; an older update is not applied.
                    If DateUpdateData(No) >= DigiSiteUpdate(No2) Then
                        Select Case DigiSiteBase(No2)
                            Case "Mine"
                                UpdateStatus(No) = 9
                                UpdateStatusNo(No) = No2
                            Case "NoChange"
                                UpdateStatus(No) = 9
                                UpdateStatusNo(No) = No2
                            Case Else
                                UpdateStatus(No) = 1
                                UpdateStatusNo(No) = No2
                        End Select

                    Else

                        UpdateStatus(No) = 9
                        UpdateStatusNo(No) = No2
                    End If
                    ' Ends the inner loop after the first matching call, because the increment
                    ' below takes No2 past DigiSiteMax.
                    No2 = DigiSiteMax
                End If
                No2 = No2 + 1
            Loop

            ' No call matched, so the row becomes a new entry.
            If UpdateStatus(No) = 0 Then UpdateStatus(No) = 2

            Select Case UpdateStatus(No)
                Case 1
                    LstCheck.Items.Add(CallUpdateData(No) & ":" & UpdateStatus(No) & ": Change")

                Case 2
                    LstCheck.Items.Add(CallUpdateData(No) & ":" & UpdateStatus(No) & ": New")

                Case 9
                    LstCheck.Items.Add(CallUpdateData(No) & ":" & UpdateStatus(No) & ": Not Applied")
            End Select

            No = No + 1

        Loop

        ' This pass runs only after every row is classified, so matching saw the list as it was
        ' before this click; two rows for one unmatched call therefore both append.
        MaxNo = UpdateMax
        No = 1
        Do Until No > MaxNo
            Select Case UpdateStatus(No)
                Case 1
                    CallDigiSite(UpdateStatusNo(No)) = CallUpdateData(No)
                    HisDigiSite(UpdateStatusNo(No)) = DigiSiteURLUpdateData(No)
                    DigiSiteUpdate(UpdateStatusNo(No)) = DateUpdateData(No)
                    DigiSiteBase(UpdateStatusNo(No)) = BaseUpdateData(No)
                Case 2
                    ' New rows beyond the smallest bound of the site arrays are dropped.
                    If DigiSiteMax < DigiSiteCapacity() Then
                        DigiSiteMax += 1
                        CallDigiSite(DigiSiteMax) = CallUpdateData(No)
                        HisDigiSite(DigiSiteMax) = DigiSiteURLUpdateData(No)
                        DigiSiteUpdate(DigiSiteMax) = DateUpdateData(No)
                        DigiSiteBase(DigiSiteMax) = BaseUpdateData(No)
                    End If
            End Select

            No += 1
        Loop

        ' Runs whenever any update row was loaded, even if every row was marked 9.
        If UpdateMax >= 1 Then
            UpdateNewDigiSite()
        End If

    End Sub
    ''' <summary>
    ''' Returns the smallest upper bound of the six update arrays, so any index up to it is valid in
    ''' each one.
    ''' </summary>
    Private Function UpdateCapacity() As Integer
        Dim capacity As Integer = Math.Min(UBound(CallUpdateData), UBound(DigiSiteURLUpdateData))
        capacity = Math.Min(capacity, Math.Min(UBound(DateUpdateData), UBound(BaseUpdateData)))
        Return Math.Min(capacity, Math.Min(UBound(UpdateStatus), UBound(UpdateStatusNo)))
    End Function

    Private Function DigiSiteCapacity() As Integer
        Dim capacity As Integer = Math.Min(UBound(CallDigiSite), UBound(HisDigiSite))
        Return Math.Min(capacity, Math.Min(UBound(DigiSiteUpdate), UBound(DigiSiteBase)))
    End Function

    Private Sub UpdateNewDigiSite()

        Dim Max As Integer
        Dim Temp As String
        FrmMain.CmbDigi1.Items.Clear()
        FrmMain.CmbDigi2.Items.Clear()
        FrmMain.CmbDigi3.Items.Clear()
        FrmMain.CmbDigi4.Items.Clear()

        ' False overwrites the file, and each line is written in the same four-field comma format
        ' that the update list is read in.
        Dim sw As New StreamWriter(NewDigiSite, False, Encoding.Default)

        Max = 1
        Do Until Max > DigiSiteMax
            Temp = CallDigiSite(Max) & "," & HisDigiSite(Max) & "," & DigiSiteUpdate(Max) & "," & DigiSiteBase(Max)
            sw.WriteLine(Temp)

            FrmMain.CmbDigi1.Items.Add(CallDigiSite(Max))
            FrmMain.CmbDigi2.Items.Add(CallDigiSite(Max))
            FrmMain.CmbDigi3.Items.Add(CallDigiSite(Max))
            FrmMain.CmbDigi4.Items.Add(CallDigiSite(Max))

            Max = Max + 1
        Loop
        sw.Close()

    End Sub
End Class
