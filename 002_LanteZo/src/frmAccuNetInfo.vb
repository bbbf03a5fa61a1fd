Imports System.Media
Public Class frmAccuNetInfo
    ''' <summary>
    ''' Reused by UpdateList: first it holds the whole listing split on commas, then the fields of
    ''' one listing line at a time.
    ''' </summary>
    Private columns As String()

    Private Sub frmAccuNetInfo_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Try
            ' Clears the default selection of the first cell; with no rows this throws and the
            ' Catch below handles it.
            dgvAccuNetNetwork.Rows(0).Cells(0).Selected = False

        Catch ex As Exception
            ' DebugModeFlag shows the full exception and offers a forced exit, while
            ' DebugModeVFlag separately shows the message and stack trace.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    Private Sub frmAccuNetInfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Stops the periodic refresh so ticks no longer rebuild the grid after the form closes.
        Timer1000.Enabled = False
    End Sub
    Private Sub frmAccuNetInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        AimAccuNetId()
        WaitTicker(10)
        ' Val turns a non-numeric AccuNetId into 0.
        lblAccuNetId.Text = "You Are Connected To AccuNet ID: " & Val(AccuNetId)
        UpdateList()

    End Sub

    Private Sub Timer1000_Tick(sender As Object, e As EventArgs) Handles Timer1000.Tick
        UpdateList()
    End Sub

    Private Sub btnUpdateList_Click(sender As Object, e As EventArgs) Handles btnUpdateList.Click
        UpdateList()
    End Sub
    Public Sub UpdateList()
        Try
            ' The grid is cleared before the resize check, so it stays empty while the form is
            ' resizing.
            dgvAccuNetNetwork.Rows.Clear()
            If FormIsResizing Then Exit Sub

            Dim aureport(20, 7) 'allows 20 records and 7 fields
            Dim recordcount As Integer, locationcount As Integer, valuecount As Integer

            rtbTotalizerListing.Text = "Requesting List ....."
            RequestAimTotalizerList = True

            ' The flag stays raised while AimTotalizerList runs and WaitTicker pauses, and the
            ' text is then read from AimTotalizerListing.
            AimTotalizerList()
            WaitTicker(10)
            RequestAimTotalizerList = False

            If frmCommunications.BleUserStatus Then

            End If

            rtbTotalizerListing.Text = AimTotalizerListing
            columns = AimTotalizerListing.Split(",")

            dgvAccuNetNetwork.Visible = True

            ' Scans at most 20 × 7 = 140 comma-separated values for one containing "End of List";
            ' if none of them does, the loops end and the grid stays empty.
            For recordcount = 0 To 19
                For locationcount = 0 To 6
                    If InStr(columns(valuecount), "End of List") Then

                        ' Every line of the listing except the final two becomes one grid row.
                        For n = 0 To rtbTotalizerListing.Lines.Length - 3
                            columns = rtbTotalizerListing.Lines(n).Split(",")
                            'AccuNet vs Totalizer Text String
                            columns(0) = Mid(columns(0), InStr(columns(0), "(", CompareMethod.Binary))
                            ' The first field is cut to start at its first "(", so "Unit
                            ' (offline)" becomes "(offline)"; field 4 goes through Val and is
                            ' formatted "##", so "12.6" shows as "13".
                            dgvAccuNetNetwork.Rows.Add(Trim(columns(0)), Trim(columns(1)), Trim(columns(2)), Format(Val(columns(4)), "##"))
                        Next
                        For n = 0 To dgvAccuNetNetwork.Rows.Count - 1
                            ' Rows whose first cell contains "offline" are shaded pink.
                            If InStr(CStr(dgvAccuNetNetwork.Rows(n).Cells(0).Value), "offline") Then
                                dgvAccuNetNetwork.Rows(n).DefaultCellStyle.BackColor = Color.Pink
                            End If
                        Next
                        dgvAccuNetNetwork.Rows(0).Cells(0).Selected = False
                        Exit Sub
                    Else
                        ' valuecount runs on across both loops, so it indexes the flat columns
                        ' array while aureport fills record by record.
                        aureport(recordcount, locationcount) = columns(valuecount)
                        valuecount = valuecount + 1
                    End If
                Next
            Next
        Catch ex As Exception
            ' Any failure hides the grid instead of leaving partial rows visible.
            dgvAccuNetNetwork.Visible = False
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

End Class
