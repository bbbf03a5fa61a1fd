''' <summary>
''' Shows and changes the source of the first analog output: a manual percentage, valve airflow, or
''' a third source offered only when a board status flag is 1. Loading the form, Cancel and Send all
''' go through RefreshData, which reads config, poll and scale data into shared globals and then
''' fills the controls from AoCfg1Mode, AoCfg1UserSetting and aoScale1FullScaleOutput. Typing a
''' valid key or committing a combo choice turns that control yellow and shows Send and Cancel. Send
''' copies the choices into the globals, stages them in the shared v1..v8 slots, writes config and
''' then scale, and reads everything back.
''' </summary>
Public Class frmOverrideAnalogOutput
    ''' <summary>
    ''' Holds the selected combo index as a string; comparisons with 0 below rely on implicit
    ''' conversion.
    ''' </summary>
    Public OverrideMode As String = AoCfg1Mode

    Private Sub txtAnalogOutputManualPercent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnalogOutputManualPercent.KeyPress
        ' ValidKeyPressed is read right after the call, so only keys KeyPressService accepts from
        ' the digit-and-dot set mark the field as edited.
        KeyPressService(sender, e, "0123456789.")
        If ValidKeyPressed = True Then
            ShowUpdate(sender)
        End If
    End Sub


    ''' <summary>
    ''' sender is late-bound, so whichever control raised the edit is the one turned yellow.
    ''' </summary>
    Friend Sub ShowUpdate(ByVal sender As Object)
        sender.BackColor = Color.Yellow
        btnCancel.Visible = True
        btnSend.Visible = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Discards unsent edits by rereading the stored values; the combo colour reset repeats
        ' what RefreshData does.
        RefreshData()

        cmboNormalOverride.BackColor = Color.White

        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub
    Sub RefreshData()
        Try

            ' Each read is followed by a WaitTicker(10) pause, and the scale read comes before the
            ' full-scale label below is formatted from it.
            aoCfg()
            WaitTicker(10)
            aoPoll()
            WaitTicker(10)
            aoScale()
            WaitTicker(10)

            txtAnalogOutputManualPercent.Text = AoCfg1UserSetting

            ' The mode string drives the view: "1" hides the percent box because it applies only
            ' to manual mode, while 2 leaves visibility as it was. "##0" rounds, so 20.6 shows as
            ' 21.
            Select Case Val(AoCfg1Mode)
                Case 0
                    lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")
                    Label1.Visible = True
                    txtAnalogOutputManualPercent.Visible = True
                Case 1
                    lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")
                    Label1.Visible = False
                    txtAnalogOutputManualPercent.Visible = False
                Case 2
                    lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")
                Case Else
                    If DebugModeFlag = True Then
                        MessageResponse = MsgBox("INVALID AoCfg1Mode = " & AoCfg1Mode, vbCritical, "OOPS! Something went wrong")
                    End If
                    Label1.Visible = False
                    txtAnalogOutputManualPercent.Visible = False
            End Select

            ' Setting SelectedIndex raises SelectedIndexChanged but not SelectionChangeCommitted,
            ' so a refresh syncs visibility without showing Send or Cancel. An index with no
            ' matching item throws and lands in the Catch.
            cmboNormalOverride.SelectedIndex = Val(AoCfg1Mode)
            cmboNormalOverride.BackColor = Color.White
            txtAnalogOutputManualPercent.BackColor = Color.White

            btnCancel.Visible = False
            btnSend.Visible = False
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", vbYesNo, _
                                                                       "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            ' The verbose flag is checked separately, so both debug outputs can appear for one
            ' error.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)

                MsgBox(ex.StackTrace)
            End If

        End Try
    End Sub

    Private Sub btnSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSend.Click
        SendToTransmitter()
    End Sub

    Sub SendToTransmitter()

        Dim numericOutputType As String

        ' SelectedIndex is -1 when nothing is selected; the device's current mode is kept then.
        If cmboNormalOverride.SelectedIndex = -1 Then
            numericOutputType = AoCfg1Mode
        Else
            ' Index 0, 1 or 2 becomes the mode string "0", "1" or "2", the same numbering
            ' RefreshData reads back.
            numericOutputType = Val(cmboNormalOverride.SelectedIndex)
        End If

        AoCfg1Mode = numericOutputType
        AoCfg1UserSetting = txtAnalogOutputManualPercent.Text
        ' Write_aoCfg takes its values from these shared slots, so they must be set before the
        ' call.
        v1 = "1"
        v2 = AoCfg1Units
        v3 = AoCfg1Mode
        v4 = AoCfg1UserSetting

        Write_aoCfg()
        WaitTicker(10)

        ' The scale write reuses the slots; every value except the full scale comes unchanged from
        ' the last read.
        v1 = "1"
        ' The full scale is sent as the device reported it, not from the label's rounded
        ' "##0" text.
        v2 = aoScale1FullScaleOutput
        v3 = aoScale1Cal1x
        v4 = aoScale1Cal1y
        v5 = aoScale1Cal2x
        v6 = aoScale1Cal2y
        v7 = aoScale1MinOutput
        v8 = aoScale1Maxoutput
        Write_aoScale()
        WaitTicker(10)

        ' Rereads after both writes so the form reflects the values held after the send.
        RefreshData()

        btnCancel.Visible = False
        btnSend.Visible = False

        ' A user setting decides whether the window stays open after a send.
        If My.Settings.CloseWindowAfterUpdate = True Then
            Me.Close()
        End If
    End Sub

    Private Sub frmOverrideAnalogOutput_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles MyBase.Layout

    End Sub

    Private Sub frmOverrideAnalogOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()

        ' The title depends on DeviceType and on the firmware test in the ElseIf.
        If DeviceType = "GARVIDEX4000" Then
            Me.Text = "GARVIDEX4000 Analog Output Source"
        ElseIf GARVIDEXFirmwareTest() Then
            Me.Text = "GARVIDEX6000 Analog Output Source"
        Else
            Me.Text = "GARVIDEX3000 Analog Output Source"
        End If

        lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")

        ' Items are rebuilt on each load, and their order matches the mode numbers, so index
        ' equals mode.
        cmboNormalOverride.Items.Clear()

        cmboNormalOverride.Items.Add("Manual Output")
        cmboNormalOverride.Items.Add("Valve Airflow")
        If AccunetBoardStatus = 1 Then
            cmboNormalOverride.Items.Add("AccuNet Airflow")
        End If

        RefreshData()
    End Sub

    Private Sub cmboNormalOverride_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboNormalOverride.SelectionChangeCommitted
        ' Fires only on a user choice; the percent text is reset to the stored setting, dropping
        ' any unsent typed value.
        OverrideMode = cmboNormalOverride.SelectedIndex.ToString

        If (OverrideMode = 0) Then
            Label1.Visible = True
            txtAnalogOutputManualPercent.Visible = True
        Else
            Label1.Visible = False
            txtAnalogOutputManualPercent.Visible = False
        End If



        txtAnalogOutputManualPercent.Text = AoCfg1UserSetting

        Select Case (Val(cmboNormalOverride.SelectedIndex))
            Case 0
                lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")
            Case 1
                lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")
            Case 2
                lblOutputFullScale.Text = Format(Val(aoScale1FullScaleOutput), "##0")
            Case Else
                If DebugModeFlag = True Then
                    MessageResponse = MsgBox("INVALID cmboNormalOverride.SelectedIndex = " & cmboNormalOverride.SelectedIndex, vbCritical, _
                                                                        "OOPS! Something went wrong")

                End If

        End Select

        ShowUpdate(sender)
    End Sub

    Private Sub cmboNormalOverride_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmboNormalOverride.SelectedIndexChanged
        ' Also fires on programmatic index changes, which keeps the percent box visibility in step
        ' after RefreshData.
        OverrideMode = Val(cmboNormalOverride.SelectedIndex)

        If (OverrideMode = 0) Then
            Label1.Visible = True
            txtAnalogOutputManualPercent.Visible = True
        Else
            Label1.Visible = False
            txtAnalogOutputManualPercent.Visible = False
        End If
    End Sub

    Private Sub frmOverrideAnalogOutput_ResizeBegin(sender As Object, e As EventArgs) Handles MyBase.ResizeBegin
        ' FormIsResizing is a shared flag that stays True between the start and end of a drag
        ' resize.
        FormIsResizing = True
    End Sub

    Private Sub frmOverrideAnalogOutput_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd
        FormIsResizing = False
    End Sub

    Private Sub txtAnalogOutputManualPercent_TextChanged(sender As Object, e As EventArgs) Handles txtAnalogOutputManualPercent.TextChanged

    End Sub
End Class
