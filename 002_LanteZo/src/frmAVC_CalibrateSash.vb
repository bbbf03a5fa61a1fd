Imports System.Math
''' <summary>
''' Calibration dialog for the sash inputs. Analog input 2 is the vertical sash and input 3 the
''' horizontal one throughout. A calibration takes three clicks. Start writes a fixed scaling and
''' stops the live tick. Open keeps the open reading in this form. Closed takes the closed reading,
''' writes the scaling and the sashDef record, and restarts the live tick.
''' </summary>
Public Class frmAVC_CalibrateSash
    Dim MessageToSend As String
    Dim CalStep As Integer
    Dim HoodPosition As Integer
    Dim VHoodPosition As Integer
    Dim HHoodPosition As Integer
    ''' <summary>
    ''' Holds 0, 2 or 3 from SashSelected; the Select Case statements compare it with the numbers 2
    ''' and 3.
    ''' </summary>
    Dim SashToCal As String
    Dim aiScale2_SecondaryCal1xPrior As String
    Dim aiScale2_SecondaryCal1xAdjusted As String
    Dim aiScale3_SecondaryCal2xPrior As String
    Dim aiScale3_SecondaryCal2xAdjusted As String
    Dim aiScale2_SecondaryCal2xPrior As String
    Dim aiScale2_SecondaryCal2xAdjusted As String
    Dim aiScale3_SecondaryCal1xPrior As String
    Dim aiScale3_SecondaryCal1xAdjusted As String
    Dim GetSashPosition As Boolean = True           ' IF FALSE SCREEN GOT A DEACTIVATE...STOP MEASURING OPENING
    Dim SashStep As Integer
    ''' <summary>
    ''' 1 for a vertical and 2 for a horizontal calibration. It chooses the animation timers, not
    ''' the input that is read.
    ''' </summary>
    Dim SashToCalibrate As Integer
    Dim VertSashSensorSelected As Integer
    Dim HorzSashSensorSelected As Integer
    ''' <summary>
    ''' True only from a click on cmdCalVert or cmdCalHorz until the closed step ends. A Deactivate
    ''' inside that window closes the form.
    ''' </summary>
    Dim CalibrationInProgress As Boolean = False
    Dim NumberOfVerticalSashes As String = ""
    Private Sub cmdOpenSashMax_Click(sender As System.Object, e As System.EventArgs) Handles cmdOpenSashMax.Click
        tmrVertSashDown.Enabled = False        ' Statup is a NO-NO... if we know its going down/Up turn off the other...only want one timer at a time
        tmrVertSashUp.Enabled = False           ' for example...IF we do not get the "then" case we should be good...
        tmrHorzSashClosed.Enabled = False
        tmrHorzSashOpen.Enabled = False
        ' SashToCal is 2 for the vertical input and 3 for the horizontal. Any other value skips
        ' the poll and the capture, but the buttons and animation below still advance.
        Select Case SashToCal
            Case 2 ' Primary Hood Sash
                Call AVC5_AiPoll_2()
                WaitTicker(20)
                System.Threading.Thread.Sleep(SleepX)
                aiScale2_SecondaryCal1xPrior = AVC5_aiScale2_SecondaryCal1x
                ' Worked example: a scaled reading of 0.85 stores 17000. The result is kept as
                ' text, and WriteAiSc2 turns it back into a number with Val. The vertical open
                ' reading goes to the Cal1x field and the closed reading to Cal2x.
                aiScale2_SecondaryCal1xAdjusted = 20000 * Val(AVC5AiPoll2_Scaled)
                AVC5_sashDefMaxVertOpenRaw = AVC5AiPoll2_Raw

            Case 3
                Call AVC5_AiPoll_3()
                WaitTicker(20)
                System.Threading.Thread.Sleep(SleepX)

                aiScale3_SecondaryCal2xPrior = AVC5_aiScale3_SecondaryCal2x
                ' The horizontal fields mirror the vertical ones. The open reading goes to the
                ' Cal2x field of scale 3, while the vertical open reading went to Cal1x of scale
                ' 2. WriteAiSc3 relies on this placement.
                aiScale3_SecondaryCal2xAdjusted = 20000 * Val(AVC5AiPoll3_Scaled)
                AVC5_sashDefMaxHorzOpenRaw = AVC5AiPoll3_Raw
        End Select

        cmdOpenSashMax.Visible = False
        cmdCloseSashToMin.Visible = True
        CalStep = 2
        HoodPosition = 11

        ' SashToCalibrate is set only by cmdCalVert_Click (1) and cmdCalHorz_Click (2). A
        ' calibration started from cmdInitiateSashCal keeps the earlier value, 0 at first, and
        ' that takes the horizontal branch. Either down timer draws steps 10 to 0 and stops once
        ' SashStep drops below 0.
        If SashToCalibrate = 1 Then
            SashStep = 10
            tmrVertSashDown.Enabled = True ' Now tell the timer to turn off at 'x' ( = 11 ) - 1...10 Right now...
        Else
            SashStep = 10                 ' Need all logic below to believe in = 11. Don't want to over write the secondary hood 0 - 10 used
            tmrHorzSashClosed.Enabled = True
        End If
    End Sub

    Private Sub cmdCloseSashToMin_Click(sender As System.Object, e As System.EventArgs) Handles cmdCloseSashToMin.Click
        tmrVertSashDown.Enabled = False
        tmrVertSashUp.Enabled = False
        tmrHorzSashClosed.Enabled = False
        tmrHorzSashOpen.Enabled = False

        Select Case SashToCal
            Case 2 ' Primary Hood Sash
                Call AVC5_AiPoll_2()
                WaitTicker(20)
                System.Threading.Thread.Sleep(SleepX)

                pbHood0.BringToFront()
                CalStep = 1
                HoodPosition = 0

                ' The open step must already have run in this calibration. WriteAiSc2 below sends
                ' aiScale2_SecondaryCal1xAdjusted, which only cmdOpenSashMax_Click fills. This
                ' button is shown only after the open step, which keeps that order.
                aiScale2_SecondaryCal2xPrior = AVC5_aiScale2_SecondaryCal2x
                aiScale2_SecondaryCal2xAdjusted = 20000 * Val(AVC5AiPoll2_Scaled)       ' Start at blank....
                AVC5_sashDefMinVertOpenRaw = AVC5AiPoll2_Raw

                '		NOW WRITE TO AVC5002
                WriteAiSc2()
                '    		WE HAVE VALUES IN RAM...NOW WRITE TO EPROM AS WELL....
                v1 = AVC5_sashDefMaxVertWidthFt
                v2 = AVC5_sashDefMaxVertHeightFt
                v3 = AVC5_sashDefAirFoilSlotHeightFt
                v4 = AVC5_sashDefBypassSlotHeightFt
                v5 = AVC5_sashDefMaxHorzWidthFt
                v6 = AVC5_sashDefMaxHorzHeightFt
                v7 = AVC5_sashDefSashMode
                v8 = AVC5_sashDefFvOpenAreaAdjust
                v9 = AVC5_sashDefSashSensorFaultEnable
                v10 = AVC5_sashDefMaxVertOpenRaw
                v11 = AVC5_sashDefMinVertOpenRaw
                v12 = AVC5_sashDefMaxHorzOpenRaw
                v13 = AVC5_sashDefMinHorzOpenRaw
                v14 = AVC5_sashDefVertSashSensors
                ' The whole sashDef record is rebuilt from the globals. The raw min just captured
                ' and the raw max from the open step are written together with the unchanged
                ' geometry.
                Call Write_AVC5_sashDef()
                WaitTicker(20)

                cmdCloseSashToMin.Visible = False
                CalStep = 0
                cmdCalVert.Visible = True
                cmdCalHorz.Visible = True
                cmdInitiateSashCal.Visible = True
                ' The live tick restarts only once the closed reading is written. It stayed off
                ' through both steps because it calls the same polls the steps read.
                tmrGetSashPosition.Enabled = True
                tmrGetSashPosition.Start()
                lblVerticalSashCalComplete.Visible = True

            Case 3
                pbHood0.BringToFront()
                CalStep = 1
                HoodPosition = 0

                Call AVC5_AiPoll_3()
                WaitTicker(20)
                System.Threading.Thread.Sleep(SleepX)
                aiScale3_SecondaryCal1xPrior = AVC5_aiScale3_SecondaryCal1x
                aiScale3_SecondaryCal1xAdjusted = 20000 * Val(AVC5AiPoll3_Scaled)
                AVC5_sashDefMinHorzOpenRaw = AVC5AiPoll3_Raw
                WriteAiSc3()
                '    NOW WRITE TO AVC5002
                v1 = AVC5_sashDefMaxVertWidthFt
                v2 = AVC5_sashDefMaxVertHeightFt
                v3 = AVC5_sashDefAirFoilSlotHeightFt
                v4 = AVC5_sashDefBypassSlotHeightFt
                v5 = AVC5_sashDefMaxHorzWidthFt
                v6 = AVC5_sashDefMaxHorzHeightFt

                v7 = AVC5_sashDefSashMode
                v8 = AVC5_sashDefFvOpenAreaAdjust
                v9 = AVC5_sashDefSashSensorFaultEnable
                v10 = AVC5_sashDefMaxVertOpenRaw
                v11 = AVC5_sashDefMinVertOpenRaw
                v12 = AVC5_sashDefMaxHorzOpenRaw
                v13 = AVC5_sashDefMinHorzOpenRaw
                v14 = AVC5_sashDefVertSashSensors
                Call Write_AVC5_sashDef()
                WaitTicker(15)
                cmdCloseSashToMin.Visible = False
                CalStep = 0
                cmdCalVert.Visible = True
                cmdCalHorz.Visible = True
                cmdInitiateSashCal.Visible = True
                tmrGetSashPosition.Enabled = True
                tmrGetSashPosition.Start()
                lblHorizontalSashCalComplete.Visible = True
        End Select

        ' Both closing branches end here. The sensor settings become usable again, and a later
        ' Deactivate no longer aborts. If SashToCal is neither 2 nor 3, nothing is written, but
        ' these two are still reset.
        gbSashSensors.Enabled = True            ' ENABLE SASH CONFIG WHEN DONE
        CalibrationInProgress = False
    End Sub

    Private Sub frmCalibrateSash_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        cmdCloseSashToMin.Visible = False
        cmdOpenSashMax.Visible = False
        lblCalibrationComplete.Visible = False
        GetSashPosition = True                  'ONLY ACTIVATE MEASUREMENTS IF WE GET AN "ACTIVATE"
    End Sub
    Private Sub frmCalibrateSash_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        GetSashPosition = False                 ' NEED A HANDLE ON DEACTIVATE AS WELL TO SHUT DOWN SASH MEASUREMENTS
        ' Losing activation mid-calibration closes the form and discards the open reading held in
        ' this form's fields, so the user must start over.
        If CalibrationInProgress = True Then
            openMessageForm("Calibration interrupted! Please keep the calibration window open during the entire calibration process. Calibration must be restarted.", PublicMessageOptions.OKONLY, "Calibration Status")
            CalibrationInProgress = False
            ' Close raises FormClosing, which stops the live tick.
            frmAVC_Main.Activate()
            Me.Close()
        End If
    End Sub
    Private Sub frmAVC_CalibrateSash_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        tmrGetSashPosition.Enabled = False
        ' need to turn off the sash position monitor as this will error and thing will just be hopeless...
    End Sub

    Private Sub frmCalibrateSash_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus
        GetSashPosition = True                  ' WE're good....let be of register again and allow for sash position monitoring.....
    End Sub

    Private Sub frmCalibrateSash_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()
        lblHorizontalSashCalComplete.Visible = False
        lblVerticalSashCalComplete.Visible = False
        ' The sashDef record is read first because every branch below depends on
        ' AVC5_sashDefSashMode and AVC5_sashDefVertSashSensors.
        Call AVC5_sashDef()
        WaitTicker(15)

        ' Mode 1 is vertical only, 2 horizontal only and 3 both. A mode of 0 or below leaves the
        ' controls disabled and the live tick off.
        If AVC5_sashDefSashMode > 0 Then                          'SASHES ARE CONFIGURED
            gbSashSelect.Enabled = True
            Select Case AVC5_sashDefSashMode

                Case "1"

                    rbCalVerticalSash.Enabled = True
                    rbCalHorizontalSash.Enabled = False
                    cmdCalVert.Enabled = True
                    cmdCalHorz.Enabled = False
                    rbCalVerticalSash.Checked = True
                    pnlVertSashSensors.Enabled = True
                    pnlVertSashSensors.Visible = True
                    gbSashSensors.Enabled = True
                    pnlHorzSashSensors.Visible = False
                    Call AVC5_aiScale_2()
                    WaitTicker(10)
                    ' A count outside 1 to 5 checks no button and leaves VertSashSensorSelected at
                    ' its earlier value.
                    Select Case AVC5_sashDefVertSashSensors
                        Case "1"
                            VertSashSensorSelected = 1
                            rbVertSashSensor1.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood1
                        Case "2"
                            VertSashSensorSelected = 2
                            rbVertSashSensor2.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood2
                        Case "3"
                            VertSashSensorSelected = 3
                            rbVertSashSensor3.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood3
                        Case "4"
                            VertSashSensorSelected = 4
                            rbVertSashSensor4.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood4
                        Case "5"
                            VertSashSensorSelected = 5
                            rbVertSashSensor5.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
                    End Select
                    ' A stored count of 1 selects index 0 and 5 selects "5+". A count of 0 gives
                    ' -1, which clears the selection. A count of 6 or more is held to "5+", the
                    ' last of the five items.
                    cmboNumberOfVertSashes.SelectedIndex = Min(Val(AVC5_sashDefVertSashSensors), 5) - 1
                Case "2"
                    rbCalVerticalSash.Enabled = False
                    rbCalHorizontalSash.Enabled = True
                    cmdCalVert.Enabled = False
                    cmdCalHorz.Enabled = True
                    rbCalHorizontalSash.Checked = True
                    pnlHorzSashSensors.Enabled = True
                    pnlHorzSashSensors.Visible = True
                    pnlVertSashSensors.Visible = False
                    gbSashSensors.Enabled = True
                    Call AVC5_aiScale_3()
                    WaitTicker(10)

                    ' Type "3" maps to the low range and "6" to the high range. Any other type
                    ' leaves HorzSashSensorSelected at 0, so the first click on either button is
                    ' handled as a change.
                    Select Case AVC5_aiScale3_Type
                        Case "3"
                            HorzSashSensorSelected = 1
                            rbHorzSashSensorLow.Checked = True
                        Case "6"
                            HorzSashSensorSelected = 2
                            rbHorzSashSensorHigh.Checked = True
                    End Select

                Case "3"

                    gbSashSensors.Enabled = True
                    cmdCalHorz.Enabled = True
                    cmdCalVert.Enabled = True
                    rbCalVerticalSash.Enabled = True
                    rbCalHorizontalSash.Enabled = True
                    rbCalVerticalSash.Checked = True
                    ' In mode 3, only the horizontal sensor panel is shown. The vertical count is
                    ' still loaded so the combo and VertSashSensorSelected match the device.
                    pnlVertSashSensors.Enabled = False
                    pnlVertSashSensors.Visible = False
                    pnlHorzSashSensors.Enabled = True
                    pnlHorzSashSensors.Visible = True
                    Select Case AVC5_sashDefVertSashSensors
                        Case "1"
                            VertSashSensorSelected = 1
                            rbVertSashSensor1.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood1
                        Case "2"
                            VertSashSensorSelected = 2
                            rbVertSashSensor2.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood2
                        Case "3"
                            VertSashSensorSelected = 3
                            rbVertSashSensor3.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood3
                        Case "4"
                            VertSashSensorSelected = 4
                            rbVertSashSensor4.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood4
                        Case "5"
                            VertSashSensorSelected = 5
                            rbVertSashSensor5.Checked = True
                            pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
                    End Select
                    cmboNumberOfVertSashes.SelectedIndex = Min(Val(AVC5_sashDefVertSashSensors), 5) - 1

                    Call AVC5_aiScale_3()
                    WaitTicker(10)

                    Select Case AVC5_aiScale3_Type
                        Case "3"
                            HorzSashSensorSelected = 1
                            rbHorzSashSensorLow.Checked = True
                        Case "6"
                            HorzSashSensorSelected = 2
                            rbHorzSashSensorHigh.Checked = True
                    End Select
            End Select
            lblNoSashInputSelected.Visible = False
            cmdCalVert.Visible = True
            cmdCalHorz.Visible = True
            cmdInitiateSashCal.Visible = True
            cmdCloseSashToMin.Visible = False
            cmdOpenSashMax.Visible = False
            CalStep = 0
            pbHood0.BringToFront()
            lblCalibrationComplete.Visible = False
            tmrGetSashPosition.Enabled = True
        Else                                                        'NO SASHES ARE CONFIGURED BY GENERAL SETTING
            gbSashSelect.Enabled = False
            pnlVertSashSensors.Visible = False
            pnlHorzSashSensors.Visible = False
            gbSashSensors.Enabled = False
            lblNoSashInputSelected.Visible = True
            cmdCalVert.Visible = False
            cmdCalHorz.Visible = False
            cmdInitiateSashCal.Visible = False
            cmdCloseSashToMin.Visible = False
            cmdOpenSashMax.Visible = False
            CalStep = 0
            pbHood0.BringToFront()
            lblCalibrationComplete.Visible = False
            tmrGetSashPosition.Enabled = False
            ' WHY CALIBRATE, NO SASH OPTION SELECTED...TAKE TO AVC MAIN PAGE TO SEE GENERAL SETTINGS?????
        End If
        ' tbNumberOfVertSashes_LostFocus compares against this value and restores it on a refused
        ' change. It is set here on load and again after each confirmed change.
        NumberOfVerticalSashes = tbNumberOfVertSashes.Text
    End Sub

    Private Sub tmrGetSashPosition_Tick(sender As System.Object, e As System.EventArgs) Handles tmrGetSashPosition.Tick

        ' While GetSashPosition is False, the timer keeps firing but does nothing. The labels and
        ' pictures stay at their last values.
        If GetSashPosition = True Then
            '      IF TIMER IS TURNED OFF THEN DID NOT EXPECT A SASH MOVEMENT!!!!!
            Select Case AVC5_sashDefSashMode
                Case "1"
                    lblVertSashPercentOpen_1.Visible = True
                    lblVertSashPercentOpen_2.Visible = True
                    lblVertSashPercentOpen_3.Visible = True
                    lblHorzSashPercentOpen_1.Visible = False
                    lblHorzSashPercentOpen_2.Visible = False
                    lblHorzSashPercentOpen_3.Visible = False
                    lblTotalSashPercentOpen_1.Visible = False
                    lblTotalSashPercentOpen_2.Visible = False
                    lblTotalSashPercentOpen_3.Visible = False
                    Call AVC5_AiPoll_2()
                    WaitTicker(15)
                    ' The "0%" format multiplies by 100, so a scaled reading of 0.37 shows 37%.
                    lblVertSashPercentOpen_2.Text = Format(Val(AVC5AiPoll2_Scaled), "0%")
                Case "2"
                    lblVertSashPercentOpen_1.Visible = False
                    lblVertSashPercentOpen_2.Visible = False
                    lblVertSashPercentOpen_3.Visible = False
                    lblHorzSashPercentOpen_1.Visible = True
                    lblHorzSashPercentOpen_2.Visible = True
                    lblHorzSashPercentOpen_3.Visible = True
                    lblTotalSashPercentOpen_1.Visible = False
                    lblTotalSashPercentOpen_2.Visible = False
                    lblTotalSashPercentOpen_3.Visible = False
                    Call AVC5_AiPoll_3()
                    WaitTicker(15)
                    lblHorzSashPercentOpen_2.Text = Format(Val(AVC5AiPoll3_Scaled), "0%")
                Case "3"
                    lblVertSashPercentOpen_1.Visible = True
                    lblVertSashPercentOpen_2.Visible = True
                    lblVertSashPercentOpen_3.Visible = True
                    lblHorzSashPercentOpen_1.Visible = True
                    lblHorzSashPercentOpen_2.Visible = True
                    lblHorzSashPercentOpen_3.Visible = True
                    lblTotalSashPercentOpen_1.Visible = True
                    lblTotalSashPercentOpen_2.Visible = True
                    lblTotalSashPercentOpen_3.Visible = True
                    Call AVC5_AiPoll_2()
                    WaitTicker(15)
                    lblVertSashPercentOpen_2.Text = Format(Val(AVC5AiPoll2_Scaled), "0%")
                    Call AVC5_AiPoll_3()
                    WaitTicker(15)
                    lblHorzSashPercentOpen_2.Text = Format(Val(AVC5AiPoll3_Scaled), "0%")
            End Select

            ' The total percentage comes from the PID flow record, not from the two readings
            ' above.
            Call AVC5pidFlow()
            WaitTicker(20)

            ' The total is clamped to 0 to 100 and truncated by Int: 104 shows 100% and 37.8 shows
            ' 37%. It is written on every tick, even in modes 1 and 2, where its labels are
            ' hidden.
            If Val(AVC5_pidFlowSahaOpenPercent) > 100 Then
                lblTotalSashPercentOpen_2.Text = "100%"
            ElseIf Val(AVC5_pidFlowSahaOpenPercent) < 0 Then
                lblTotalSashPercentOpen_2.Text = "0%"
            Else
                lblTotalSashPercentOpen_2.Text = Int(Val(AVC5_pidFlowSahaOpenPercent)) & "%"
            End If

            ' Assigning a Double to these Integer fields rounds to the nearest whole number, with
            ' halves going to even. A scaled 0.37 gives 3.7, stored as 4; 2.5 becomes 2 and 3.5
            ' becomes 4. A reading of 1.1 gives 11 and -0.1 gives -1. Those positions match no
            ' Case in Select_Sash_picture, so the previous picture stays.
            HoodPosition = Val(AVC5_pidFlowSahaOpenPercent) / 10
            VHoodPosition = (Val(AVC5AiPoll2_Scaled) * 100) / 10
            HHoodPosition = (Val(AVC5AiPoll3_Scaled) * 100) / 10
            Call Select_Sash_picture()
        End If

    End Sub

    ''' <summary>
    ''' All eleven hood pictures sit at the same spot, and only the one brought to the front is
    ''' seen; pbH0 to pbH10 work the same way. The mode is compared with the numbers 1 and 3 here,
    ''' while the tick uses the text cases "1" to "3".
    ''' </summary>
    Private Sub Select_Sash_picture()
        If AVC5_sashDefSashMode = 1 Then      'SASH MODE = Vertical
            pnlVertHorzBackground.SendToBack()
            Select Case VHoodPosition                   ' i.e., 3/10 = Vert sash raised to 30%
                Case 0
                    pbHood0.BringToFront()
                Case 1
                    pbHood1.BringToFront()
                Case 2
                    pbHood2.BringToFront()
                Case 3
                    pbHood3.BringToFront()
                Case 4
                    pbHood4.BringToFront()
                Case 5
                    pbHood5.BringToFront()
                Case 6
                    pbHood6.BringToFront()
                Case 7
                    pbHood7.BringToFront()
                Case 8
                    pbHood8.BringToFront()
                Case 9
                    pbHood9.BringToFront()
                Case 10
                    pbHood10.BringToFront()
            End Select
        Else
            pbHood0.BringToFront()                      ' Else Horz sash mode and fully closed vertical....
            pnlVertHorzBackground.BringToFront()        ' GREY the background and move horz sash to front 
        End If

        If AVC5_sashDefSashMode = 3 Then                      ' NOW display horz sash with minus 10 for the vert position. 3/10 is 
            ' Height shrinks by 12.8 per step of the vertical position. 0 gives 128, 3 gives 89.6,
            ' stored as 90, and 10 gives 0. Modes 1 and 2 use the full 128.
            pnlHorzSashPix.Height = (128 - (VHoodPosition) * 12.8)      ' vert sash opening again.
        Else                                                        ' If  VERTICAL =   3/10 opening, Top red band is that far
            pnlHorzSashPix.Height = 128                                 ' displayed, 3 to 10 is gray + vert open spot with Red past. 
        End If

        ' The horizontal picture is chosen in every mode, including mode 1, where its panel has
        ' just been sent behind the hood pictures.
        Select Case HHoodPosition                       ' SHOW horizontal sash G through 0
            Case 0
                pbH0.BringToFront()
            Case 1
                pbH1.BringToFront()
            Case 2
                pbH2.BringToFront()
            Case 3
                pbH3.BringToFront()
            Case 4
                pbH4.BringToFront()
            Case 5
                pbH5.BringToFront()
            Case 6
                pbH6.BringToFront()
            Case 7
                pbH7.BringToFront()
            Case 8
                pbH8.BringToFront()
            Case 9
                pbH9.BringToFront()
            Case 10
                pbH10.BringToFront()
        End Select
    End Sub

    Private Sub lblCalibrationComplete_Click(sender As System.Object, e As System.EventArgs) Handles lblCalibrationComplete.Click
        Close()
    End Sub
    Private Sub lblNoSashInputSelected_Click(sender As Object, e As System.EventArgs) Handles lblNoSashInputSelected.Click
        ShowUiWindow("frmAVC_ConfigureFumehoodType", 0, 0)
    End Sub

    Private Sub rbCalVerticalSash_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCalVerticalSash.CheckedChanged
        SashSelected()
    End Sub

    Private Sub rbCalHorizontalSash_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCalHorizontalSash.CheckedChanged
        SashSelected()
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both radio buttons when the choice moves, so this runs twice, and
    ''' the second run sees the final state. Starting from 0 leaves SashToCal at 0 when neither
    ''' button is checked, and the Select Case statements skip that value.
    ''' </summary>
    Public Sub SashSelected()
        ' sets variable to determine if VERTICAL or HORIZONTAL is selected
        SashToCal = 0
        If rbCalVerticalSash.Checked = True Then
            SashToCal = 2
        End If

        If rbCalHorizontalSash.Checked = True Then
            SashToCal = 3
        End If

        ' Any change of choice enables the start button. Load disables the radio button of a sash
        ' the mode does not have.
        cmdInitiateSashCal.Enabled = True
    End Sub
    Private Sub frmCalibrateSash_LostFocus(sender As Object, e As System.EventArgs) Handles Me.LostFocus
        GetSashPosition = False                 ' LOSE FOCUS TO SHUT DOWN SASH MEASUREMENTS...WE GOT A PROBLEM IF AN ACTION IS TAKEN AND NOT COMPLETED
    End Sub

    ''' <summary>
    ''' Unlike cmdCalVert_Click and cmdCalHorz_Click, this path does not set CalibrationInProgress
    ''' or disable gbSashSensors. It also leaves SashToCalibrate as it was.
    ''' </summary>
    Private Sub cmdInitiateSashCal_Click(sender As System.Object, e As System.EventArgs) Handles cmdInitiateSashCal.Click

        Call InitiateSashCalValues()
    End Sub

    Private Sub cmdCalHorz_Click(sender As System.Object, e As System.EventArgs) Handles cmdCalHorz.Click
        gbSashSensors.Enabled = False           'CANNOT MODIFY SASH SENSORS DURING CALBERATION
        CalibrationInProgress = True
        lblHorizontalSashCalComplete.Visible = False
        lblVerticalSashCalComplete.Visible = False
        ' Same ordering as in cmdCalVert_Click: this sets SashToCal to 3 through SashSelected
        ' before InitiateSashCalValues runs.
        rbCalHorizontalSash.Checked = True
        cmdCalVert.Visible = False
        cmdCalHorz.Visible = False
        SashToCalibrate = 2
        SashStep = 0
        tmrHorzSashOpen.Enabled = True
        InitiateSashCalValues()
        cmdOpenSashMax.Text = "OPEN HORIZONTAL SASH" & vbNewLine & "To Maximum Opening Then" & vbNewLine & "> CLICK HERE <"          ' HORZ open top line
        cmdCloseSashToMin.Text = "CLOSE HORIZONTAL SASH" & vbNewLine & "To Minimum Opening Then" & vbNewLine & "> CLICK HERE <"
    End Sub

    Private Sub cmdCalVert_Click(sender As System.Object, e As System.EventArgs) Handles cmdCalVert.Click
        gbSashSensors.Enabled = False           'CANNOT MODIFY SASH SENSORS DURING CALBERATION
        CalibrationInProgress = True
        lblVerticalSashCalComplete.Visible = False
        lblHorizontalSashCalComplete.Visible = False
        ' Setting Checked raises CheckedChanged, and SashSelected then sets SashToCal to 2 before
        ' InitiateSashCalValues reads it. Keep this line above that call.
        rbCalVerticalSash.Checked = True
        cmdCalHorz.Visible = False
        cmdCalVert.Visible = False
        SashToCalibrate = 1
        SashStep = 0
        ' The up animation starts before the scaling is written. It draws steps 0 to 10 at 250 ms
        ' per tick, about 2.75 s, then stops.
        tmrVertSashUp.Enabled = True
        InitiateSashCalValues()
        cmdOpenSashMax.Text = "OPEN VERTICAL SASH" & vbNewLine & "To Maximum Opening Then" & vbNewLine & "> CLICK HERE <"
        cmdCloseSashToMin.Text = "CLOSE VERTICAL SASH" & vbNewLine & "To Minimum Opening Then" & vbNewLine & "> CLICK HERE <"
    End Sub
    ''' <summary>
    ''' Writes a fixed scaling to the selected input before any reading is taken. The open and
    ''' closed readings therefore start from the same scaling, whatever an earlier calibration
    ''' stored. Only v7 carries the current sensor type; every other slot is a constant. It also
    ''' stops the live tick, which calls the same polls the calibration steps read.
    ''' cmdCloseSashToMin_Click starts the tick again.
    ''' </summary>
    Public Sub InitiateSashCalValues()
        ' SAME CODE HAD TO BE RUN FOR HORZ AND VERT CALIBRATION WHEN SETTING UP
        ' SHUTS OFF REAL TIME SASH POSITION TICKER

        tmrGetSashPosition.Enabled = False

        ' HOOD B CALIBRATION VALUES
        Select Case SashToCal
            Case 2
                v1 = "4095"
                v2 = "3.082"
                v3 = "0"
                v4 = "0"
                v5 = "3.082"
                v6 = "11.649"
                v7 = Val(AVC5_aiScale2_Type)
                v8 = ".0005"
                v9 = "0"
                v10 = "0"
                v11 = "0"
                v12 = "0"
                v13 = "0"
                ' The same 20000 is the factor the open and closed steps apply to the scaled
                ' readings.
                v14 = "20000"                       ' SECONDARY CAL 2X BLANK AVCPublicVars.AVC5_aiScale2_SecondaryCal2x
                v15 = "1"
                v16 = "0"
                v17 = "1"

                Write_AVC5_aiScale_2()              ' Write these to RAM
                WaitTicker(15)
            Case 3
                v1 = "4095"
                v2 = "3.082"
                v3 = "0"
                v4 = "0"
                v5 = "3.082"
                v6 = "11.649"
                v7 = Val(AVC5_aiScale3_Type)                        ' HORZ SASH
                v8 = ".0005"
                v9 = "0"
                v10 = "0"
                v11 = "0"
                v12 = "0"
                v13 = "0"
                v14 = "20000"                       ' SECONDARY CAL 2X BLANK AVCPublicVars.AVC5_aiScale2_SecondaryCal2x
                v15 = "1"
                v16 = "0"
                v17 = "1"

                Write_AVC5_aiScale_3()              ' Write these to RAM
                WaitTicker(15)
        End Select

        cmdInitiateSashCal.Visible = False
        cmdOpenSashMax.Visible = True
        CalStep = 1                                 ' Catch the button clicks...
        HoodPosition = 0

        lblCalibrationComplete.Visible = False

    End Sub

    ' TIMERS HANDLE DISPLAY OF SASH MOVEMENT DURING CALIBRATION
    Private Sub tmrVertSashUp_Tick(sender As System.Object, e As System.EventArgs) Handles tmrVertSashUp.Tick

        ' 1) When callibratiig we never consider horizontal sash as Value = 0 vertical sash is WIDE OPEN. This the secondary HOOD 1X Position.
        ' 2) For display purposes we assume the vertical sash is closed = 0 to get displayed. We still have to check the horz sash position and display accordingly
        ' 3) The function just needs to add 1, test the value, and call for the display to be updated.


        If AVC5_sashDefSashMode = 1 Then      'SASH MODE = Vertical
            pnlVertHorzBackground.SendToBack()
            Select Case SashStep                   ' i.e., 3/10 = Vert sash raised to 30%
                Case 0
                    pbHood0.BringToFront()
                Case 1
                    pbHood1.BringToFront()
                Case 2
                    pbHood2.BringToFront()
                Case 3
                    pbHood3.BringToFront()
                Case 4
                    pbHood4.BringToFront()
                Case 5
                    pbHood5.BringToFront()
                Case 6
                    pbHood6.BringToFront()
                Case 7
                    pbHood7.BringToFront()
                Case 8
                    pbHood8.BringToFront()
                Case 9
                    pbHood9.BringToFront()
                Case 10
                    pbHood10.BringToFront()
            End Select
        Else
            pbHood0.BringToFront()                      ' Else Horz sash mode and fully closed vertical....
            pnlVertHorzBackground.BringToFront()        ' GREY the background and move horz sash to front 

            ' Outside mode 1, the vertical movement is shown by shrinking the horizontal panel
            ' 12.8 per step. The horizontal picture uses HHoodPosition as the last live tick left
            ' it, since the live tick is stopped during calibration.
            pnlHorzSashPix.Height = (128 - (SashStep) * 12.8)

            Select Case HHoodPosition                       ' i.e., 3/10 = Vert sash raised to 30%
                Case 0
                    pbH0.BringToFront()
                Case 1
                    pbH1.BringToFront()
                Case 2
                    pbH2.BringToFront()
                Case 3
                    pbH3.BringToFront()
                Case 4
                    pbH4.BringToFront()
                Case 5
                    pbH5.BringToFront()
                Case 6
                    pbH6.BringToFront()
                Case 7
                    pbH7.BringToFront()
                Case 8
                    pbH8.BringToFront()
                Case 9
                    pbH9.BringToFront()
                Case 10
                    pbH10.BringToFront()
            End Select
        End If


        ' SashStep advances after drawing, so steps 0 to 10 are each shown once, and the timer
        ' stops when SashStep reaches 11.
        SashStep = SashStep + 1
        If SashStep > 10 Then
            tmrVertSashUp.Enabled = False
        End If
        ' SASH STEP NOT FOOLED OR COUNTED IN THE GENERAL SASH CONTROL 0-100% SASH CONTROL
        ' IF VERT sash OR both sashes are closing then no value for us to check for 
        ' IF SASH IS OPENING aiscale2 could display a value so we need to chack that value.
        ' IF CALIBRATING VERTICAL SASH...WE check that HORZ SASH IS CLOSED...AND DISPLAY PROPER PICTURE
        ' IF CALIBRATING HORZ SASH....WE check that VERT SASH IS FULLY OPENED....AND DISPLAY THE PROPER PICTURE

        ' HOODPOSITION  CHECKS THE HORZ sash POSITION. VERT SASH IS POSITION (MULTIPLIED BY -1) DETERMINED BY THE HORZ SASH POSITION WHEN WIDE OPEN

    End Sub

    Private Sub tmrVertSashDown_Tick(sender As System.Object, e As System.EventArgs) Handles tmrVertSashDown.Tick

        If AVC5_sashDefSashMode = 1 Then      'SASH MODE = Vertical
            pnlVertHorzBackground.SendToBack()
            Select Case SashStep                   ' i.e., 3/10 = Vert sash raised to 30%
                Case 0
                    pbHood0.BringToFront()
                Case 1
                    pbHood1.BringToFront()
                Case 2
                    pbHood2.BringToFront()
                Case 3
                    pbHood3.BringToFront()
                Case 4
                    pbHood4.BringToFront()
                Case 5
                    pbHood5.BringToFront()
                Case 6
                    pbHood6.BringToFront()
                Case 7
                    pbHood7.BringToFront()
                Case 8
                    pbHood8.BringToFront()
                Case 9
                    pbHood9.BringToFront()
                Case 10
                    pbHood10.BringToFront()
            End Select
        Else
            pbHood0.BringToFront()                      ' Else Horz sash mode and fully closed vertical....
            pnlVertHorzBackground.BringToFront()        ' GREY the background and move horz sash to front 
            pnlHorzSashPix.Height = (128 - (SashStep) * 12.8)

            Select Case HHoodPosition                       ' i.e., 3/10 = Vert sash raised to 30%
                Case 0
                    pbH0.BringToFront()
                Case 1
                    pbH1.BringToFront()
                Case 2
                    pbH2.BringToFront()
                Case 3
                    pbH3.BringToFront()
                Case 4
                    pbH4.BringToFront()
                Case 5
                    pbH5.BringToFront()
                Case 6
                    pbH6.BringToFront()
                Case 7
                    pbH7.BringToFront()
                Case 8
                    pbH8.BringToFront()
                Case 9
                    pbH9.BringToFront()
                Case 10
                    pbH10.BringToFront()
            End Select
        End If

        ' Counts down from the 10 set in cmdOpenSashMax_Click. Steps 10 to 0 are drawn, and the
        ' timer stops at -1.
        SashStep = SashStep - 1
        If SashStep < 0 Then
            tmrVertSashDown.Enabled = False
        End If
    End Sub

    Private Sub tmrHorzSashOpen_Tick(sender As System.Object, e As System.EventArgs) Handles tmrHorzSashOpen.Tick
        pbHood0.BringToFront()                      ' Else Horz sash mode and fully closed vertical....
        pnlVertHorzBackground.BringToFront()        ' GREY the background and move horz sash to front 
        ' The vertical opening comes from VHoodPosition as the last live tick left it; only the
        ' horizontal picture is animated.
        pnlHorzSashPix.Height = (128 - (VHoodPosition) * 12.8)
        Select Case SashStep                       ' i.e., 3/10 = Vert sash raised to 30%
            Case 0
                pbH0.BringToFront()
            Case 1
                pbH1.BringToFront()
            Case 2
                pbH2.BringToFront()
            Case 3
                pbH3.BringToFront()
            Case 4
                pbH4.BringToFront()
            Case 5
                pbH5.BringToFront()
            Case 6
                pbH6.BringToFront()
            Case 7
                pbH7.BringToFront()
            Case 8
                pbH8.BringToFront()
            Case 9
                pbH9.BringToFront()
            Case 10
                pbH10.BringToFront()
        End Select
        SashStep = SashStep + 1
        If SashStep > 10 Then
            tmrHorzSashOpen.Enabled = False
        End If
    End Sub

    Private Sub tmrHorzSashClosed_Tick(sender As System.Object, e As System.EventArgs) Handles tmrHorzSashClosed.Tick
        ' The open timer is stopped again so the two horizontal timers never step SashStep in
        ' opposite directions.
        tmrHorzSashOpen.Enabled = False
        pbHood0.BringToFront()                      ' Else Horz sash mode and fully closed vertical....
        pnlVertHorzBackground.BringToFront()        ' GREY the background and move horz sash to front 
        pnlHorzSashPix.Height = (128 - (VHoodPosition) * 12.8)
        Select Case SashStep                       ' i.e., 3/10 = Vert sash raised to 30%
            Case 0
                pbH0.BringToFront()
            Case 1
                pbH1.BringToFront()
            Case 2
                pbH2.BringToFront()
            Case 3
                pbH3.BringToFront()
            Case 4
                pbH4.BringToFront()
            Case 5
                pbH5.BringToFront()
            Case 6
                pbH6.BringToFront()
            Case 7
                pbH7.BringToFront()
            Case 8
                pbH8.BringToFront()
            Case 9
                pbH9.BringToFront()
            Case 10
                pbH10.BringToFront()
        End Select

        SashStep = SashStep - 1
        If SashStep < 0 Then
            tmrHorzSashClosed.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Wired to MouseClick, not CheckedChanged, so setting Checked from code in Load or
    ''' ChangeToPriorVertCheckbox does not run this handler. When it runs, the clicked button is
    ''' already checked. That is why a refused change must re-check the previous one.
    ''' </summary>
    Private Sub rbVertSashSensor1_Checked(sender As Object, e As System.EventArgs) Handles rbVertSashSensor1.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....

        If VertSashSensorSelected = 1 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbVertSashSensor1.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_2()           ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)

                ' Sensor counts 1 and 2 use type "3"; counts 3 to 5 use "6".
                ' tbNumberOfVertSashes_LostFocus and
                ' cmboNumberOfVertSashes_SelectionChangeCommitted repeat the same split and must
                ' stay in step with these handlers.
                AVC5_aiScale2_Type = "3"        'SET TO 30 MIL - SELECTION VERT SENSOR 1
                ' Besides the new type, this sends the secondary x points held in this form's
                ' fields rather than the ones just read.
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = "1"
                writeSash()

                rbVertSashSensor1.BackColor = Color.Transparent
                VertSashSensorSelected = 1          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
                pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood1

            Else                                ' CHANGE WAS NOT WANTED
                rbVertSashSensor1.BackColor = Color.Transparent
                VertSashSensorSelected = VertSashSensorSelected
                Call ChangeToPriorVertCheckbox()
            End If
        End If
        ' Every exit, including a click on the sensor already chosen, ends by restarting the live
        ' tick. gbSashSensors is disabled during a calibration started by cmdCalVert or
        ' cmdCalHorz, so this handler cannot restart the tick in the middle of one.
        WaitTicker(100)
        GetSashPosition = True                  ' WE are done....start getting sash positions again.....
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub

    Private Sub rbVertSashSensor2_Checked(sender As Object, e As System.EventArgs) Handles rbVertSashSensor2.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....

        If VertSashSensorSelected = 2 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbVertSashSensor2.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_2()               ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE
                WaitTicker(10)

                AVC5_aiScale2_Type = "3"
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = "2"
                writeSash()

                rbVertSashSensor2.BackColor = Color.Transparent
                VertSashSensorSelected = 2          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
                pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood2
            Else
                rbVertSashSensor2.BackColor = Color.Transparent
                VertSashSensorSelected = VertSashSensorSelected
                Call ChangeToPriorVertCheckbox()
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' start measuring sash position again
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub

    Private Sub rbVertSashSensor3_Checked(sender As Object, e As System.EventArgs) Handles rbVertSashSensor3.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....

        If VertSashSensorSelected = 3 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbVertSashSensor3.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_2()               ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)

                AVC5_aiScale2_Type = "6"            'SET TO 60 MIL
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = "3"
                writeSash()

                rbVertSashSensor3.BackColor = Color.Transparent
                VertSashSensorSelected = 3          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
                pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood3
            Else                                    ' CHANGE DENIED
                rbVertSashSensor3.BackColor = Color.Transparent
                VertSashSensorSelected = VertSashSensorSelected
                Call ChangeToPriorVertCheckbox()
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' start measuring sash position again
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub

    Private Sub rbVertSashSensor4_Checked(sender As Object, e As System.EventArgs) Handles rbVertSashSensor4.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....

        If VertSashSensorSelected = 4 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbVertSashSensor4.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_2()           ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)

                AVC5_aiScale2_Type = "6"            'SET TO 60 MIL
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = "4"
                writeSash()

                rbVertSashSensor4.BackColor = Color.Transparent
                VertSashSensorSelected = 4          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
                pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood4
            Else
                rbVertSashSensor4.BackColor = Color.Transparent
                VertSashSensorSelected = VertSashSensorSelected
                Call ChangeToPriorVertCheckbox()
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' start measuring sash position again
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub

    Private Sub rbVertSashSensor5_Checked(sender As Object, e As System.EventArgs) Handles rbVertSashSensor5.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....

        If VertSashSensorSelected = 5 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbVertSashSensor5.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_2()           ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)

                AVC5_aiScale2_Type = "6"            'SET TO 60 MIL
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = "5"
                writeSash()

                rbVertSashSensor5.BackColor = Color.Transparent
                VertSashSensorSelected = 5          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
                pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
            Else
                rbVertSashSensor5.BackColor = Color.Transparent
                VertSashSensorSelected = VertSashSensorSelected
                Call ChangeToPriorVertCheckbox()
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' start measuring sash position again
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub
    ''' <summary>
    ''' Any answer other than Yes returns False.
    ''' </summary>
    Private Function ConfirmMessage() As Boolean
        Dim RTN As MsgBoxResult
        Dim msg As String
        Dim Style As MsgBoxStyle
        Dim Title As String
        msg = "This change requires a sash calbration. Continue?"
        Style = MsgBoxStyle.YesNo
        Title = "Sash Calibration Required" 'Title of MessageBox.  
        RTN = MsgBox(msg, Style, Title)
        If RTN = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Wired to MouseClick for the same reason as the vertical handlers. A refusal re-checks the
    ''' previous range through ChangeToPriorHorzCheckbox.
    ''' </summary>
    Private Sub rbHorzSashSensorLow_Checked(sender As Object, e As System.EventArgs) Handles rbHorzSashSensorLow.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....
        If HorzSashSensorSelected = 1 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbHorzSashSensorLow.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_3()               ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)

                AVC5_aiScale3_Type = "3"            'SET TO 30 MIL
                ' A horizontal sensor change rewrites only the analog input 3 scaling. The sashDef
                ' record is left as it was.
                Call WriteAiSc3()

                rbHorzSashSensorLow.BackColor = Color.Transparent
                HorzSashSensorSelected = 1          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
            Else                                    ' CHANGE DENIED
                rbHorzSashSensorLow.BackColor = Color.Transparent
                HorzSashSensorSelected = HorzSashSensorSelected
                Call ChangeToPriorHorzCheckbox()
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' start measuring sash position again
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again

    End Sub

    Private Sub rbHorzSashSensorHigh_Checked(sender As Object, e As System.EventArgs) Handles rbHorzSashSensorHigh.MouseClick
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....

        If HorzSashSensorSelected = 2 Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
        Else
            rbHorzSashSensorHigh.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_3()           ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)

                AVC5_aiScale3_Type = "6"            'SET TO 60 MIL
                Call WriteAiSc3()

                rbHorzSashSensorHigh.BackColor = Color.Transparent
                HorzSashSensorSelected = 2          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
            Else
                rbHorzSashSensorHigh.BackColor = Color.Transparent
                HorzSashSensorSelected = HorzSashSensorSelected
                Call ChangeToPriorHorzCheckbox()
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' start measuring sash position again
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub
    ''' <summary>
    ''' WriteAiSc2 resends the whole analog input 2 scaling through the shared v1 to v17 slots. The
    ''' slot order is the one InitiateSashCalValues uses. The two secondary x points come from this
    ''' form's own fields, not from AVC5_aiScale2_SecondaryCal1x or Cal2x. Every call, including
    ''' those from the sensor handlers, therefore sends the points taken by this form's open and
    ''' closed steps.
    ''' </summary>
    Private Sub WriteAiSc2()
        ' SHOULD WE JUST AUTO WRITE THE changed value over (now '6' and 20K rather than 3 and 40K ON HORZ SASH?????
        v1 = AVC5_aiScale2_FullScaleInput
        v2 = Val(AVC5_aiScale2_Vref)
        v3 = Val(AVC5_aiScale2_PrimaryCal1x)
        v4 = Val(AVC5_aiScale2_PrimaryCal1y)
        v5 = Val(AVC5_aiScale2_PrimaryCal2x)
        v6 = Val(AVC5_aiScale2_PrimaryCal2y)
        v7 = Val(AVC5_aiScale2_Type)                        ' NEED THIS TO CHANGE ( "3" or "6"
        v8 = Val(AVC5_aiScale2_TypeP1)
        v9 = Val(AVC5_aiScale2_TypeP2)
        v10 = Val(AVC5_aiScale2_TypeP3)
        v11 = Val(AVC5_aiScale2_TypeP4)
        ' v12 always carries the closed reading and v14 the open one. The vertical closed step
        ' fills aiScale2_SecondaryCal2xAdjusted and the open step fills
        ' aiScale2_SecondaryCal1xAdjusted.
        v12 = Val(aiScale2_SecondaryCal2xAdjusted)          ' CHANGE THIS TO ADJUSTED...SCALED TO 3 OR 60 BY NOT CHANGING THE CALIBRATED VOLTAGE READ.

        v13 = Val(AVC5_aiScale2_SecondaryCal1y)
        v14 = Val(aiScale2_SecondaryCal1xAdjusted)
        v15 = Val(AVC5_aiScale2_SecondaryCal2y)
        v16 = Val(AVC5_aiScale2_MinInput)
        v17 = Val(AVC5_aiScale2_MaxInput)
        Call Write_AVC5_aiScale_2()         ' UPDATE EEPROM AS WELL...
        WaitTicker(50)
    End Sub
    ''' <summary>
    ''' Same slot layout as WriteAiSc2, for analog input 3. Here the field names are the other way
    ''' round: the closed reading is in aiScale3_SecondaryCal1xAdjusted and the open reading in
    ''' aiScale3_SecondaryCal2xAdjusted. That keeps v12 as the closed point and v14 as the open
    ''' point.
    ''' </summary>
    Private Sub WriteAiSc3()
        ' SHOULD WE JUST AUTO WRITE THE changed value over (now '6' and 20K rather than 3 and 40K ON HORZ SASH?????
        v1 = AVC5_aiScale3_FullScaleInput
        v2 = Val(AVC5_aiScale3_Vref)
        v3 = Val(AVC5_aiScale3_PrimaryCal1x)
        v4 = Val(AVC5_aiScale3_PrimaryCal1y)
        v5 = Val(AVC5_aiScale3_PrimaryCal2x)
        v6 = Val(AVC5_aiScale3_PrimaryCal2y)
        v7 = Val(AVC5_aiScale3_Type)                        ' NEED THIS TO CHANGE ( "3" or "6"
        v8 = Val(AVC5_aiScale3_TypeP1)
        v9 = Val(AVC5_aiScale3_TypeP2)
        v10 = Val(AVC5_aiScale3_TypeP3)
        v11 = Val(AVC5_aiScale3_TypeP4)
        v12 = Val(aiScale3_SecondaryCal1xAdjusted)          ' CHANGE THIS TO ADJUSTED...SCALED TO 3 OR 60 BY NOT CHANGING THE CALIBRATED VOLTAGE READ.
        v13 = Val(AVC5_aiScale3_SecondaryCal1y)
        v14 = Val(aiScale3_SecondaryCal2xAdjusted)
        v15 = Val(AVC5_aiScale3_SecondaryCal2y)
        v16 = Val(AVC5_aiScale3_MinInput)
        v17 = Val(AVC5_aiScale3_MaxInput)
        Call Write_AVC5_aiScale_3()         ' UPDATE EEPROM AS WELL...
        WaitTicker(50)
    End Sub

    Private Sub ChangeToPriorVertCheckbox()
        ' IF CHANGE DENIED, CHANGE FOCUS BACK TO PREVISOULY SELECTED SENSOR
        Select Case VertSashSensorSelected
            Case 1
                rbVertSashSensor1.Checked = True
            Case 2
                rbVertSashSensor2.Checked = True
            Case 3
                rbVertSashSensor3.Checked = True
            Case 4
                rbVertSashSensor4.Checked = True
            Case 5
                rbVertSashSensor5.Checked = True
        End Select
    End Sub

    Private Sub ChangeToPriorHorzCheckbox()
        ' IF CHANGE IS DENIED, CHANGE FOCUS BACK TO PREVIOUSLY SELECTED SENSOR 
        Select Case HorzSashSensorSelected
            Case 1
                rbHorzSashSensorLow.Checked = True
            Case 2
                rbHorzSashSensorHigh.Checked = True
        End Select
    End Sub

    Private Sub writeSash()
        v1 = Val(AVC5_sashDefMaxVertWidthFt)
        v2 = Val(AVC5_sashDefMaxVertHeightFt)
        v3 = Val(AVC5_sashDefAirFoilSlotHeightFt)
        v4 = Val(AVC5_sashDefBypassSlotHeightFt)
        v5 = Val(AVC5_sashDefMaxHorzWidthFt)
        v6 = Val(AVC5_sashDefMaxHorzHeightFt)
        v7 = Val(AVC5_sashDefSashMode)
        v8 = Val(AVC5_sashDefFvOpenAreaAdjust)
        v9 = Val(AVC5_sashDefSashSensorFaultEnable)
        v10 = Val(AVC5_sashDefMaxVertOpenRaw)
        v11 = Val(AVC5_sashDefMinVertOpenRaw)
        v12 = Val(AVC5_sashDefMaxHorzOpenRaw)
        v13 = Val(AVC5_sashDefMinHorzOpenRaw)
        v14 = Val(AVC5_sashDefVertSashSensors)
        Call Write_AVC5_sashDef()
        WaitTicker(50)
    End Sub

    Private Sub tbNumberOfVertSashes_KeyDown(sender As Object, e As KeyEventArgs) Handles tbNumberOfVertSashes.KeyDown

    End Sub

    Private Sub tbNumberOfVertSashes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tbNumberOfVertSashes.KeyPress
        Call CheckForNumericKey(e)
    End Sub

    Private Sub tbNumberOfVertSashes_LostFocus(sender As Object, e As System.EventArgs) Handles tbNumberOfVertSashes.LostFocus
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....
        ' Compared by Val, so "03" and "3" count as the same value.
        If Val(tbNumberOfVertSashes.Text) <> Val(NumberOfVerticalSashes) Then          ' IF SAME VALUE IS ENTERED - NOTHING TO DO HERE.
            If ConfirmMessage() = True Then
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False


                Call AVC5_aiScale_2()           ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)
                Dim NumOfVertSashes As Double

                NumOfVertSashes = Val(tbNumberOfVertSashes.Text)
                ' A count of 0 matches no branch. The type read from the device is then written
                ' back unchanged, while 0 is still stored as the count. Counts above 5 are treated
                ' like 5.
                If NumOfVertSashes = 1 Then 'SET TO 30 MIL - SELECTION VERT SENSOR 1
                    AVC5_aiScale2_Type = "3"
                ElseIf NumOfVertSashes = 2 Then
                    AVC5_aiScale2_Type = "3"
                ElseIf NumOfVertSashes = 3 Then
                    AVC5_aiScale2_Type = "6"
                ElseIf NumOfVertSashes = 4 Then
                    AVC5_aiScale2_Type = "6"
                ElseIf NumOfVertSashes = 5 Then
                    AVC5_aiScale2_Type = "6"
                ElseIf NumOfVertSashes > 5 Then
                    AVC5_aiScale2_Type = "6"
                End If
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = Val(tbNumberOfVertSashes.Text)
                writeSash()
                NumberOfVerticalSashes = tbNumberOfVertSashes.Text
                VertSashSensorSelected = Min(Val(tbNumberOfVertSashes.Text), 5)
                Call ChangeToPriorVertCheckbox()
                cmboNumberOfVertSashes.SelectedIndex = VertSashSensorSelected - 1

                tbNumberOfVertSashes.BackColor = Color.White
                Dim NumOfVertSashes2 As Double
                NumOfVertSashes2 = Val(tbNumberOfVertSashes.Text)
                If NumOfVertSashes2 = 1 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood1
                ElseIf NumOfVertSashes2 = 2 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood2
                ElseIf NumOfVertSashes2 = 3 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood3
                ElseIf NumOfVertSashes2 = 4 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood4
                ElseIf NumOfVertSashes2 = 5 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
                ElseIf NumOfVertSashes2 > 5 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
                End If


            Else                                ' CHANGE WAS NOT WANTED
                tbNumberOfVertSashes.BackColor = Color.White
                tbNumberOfVertSashes.Text = NumberOfVerticalSashes
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' WE are done....start getting sash positions again.....
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub
    Friend Sub CheckForNumericKey(e As Object)
        ' Enter (13) and Backspace (8) pass along with digits; any other key is swallowed with a
        ' beep. An accepted key turns the box yellow to mark an unsaved change. LostFocus turns it
        ' white again on a changed value, whether or not the change is confirmed. e is late-bound
        ' and must be a KeyPressEventArgs.
        If Asc(e.KeyChar) <> 13 And Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        Else
            tbNumberOfVertSashes.BackColor = Color.Yellow
        End If
    End Sub
    Private Sub cmboNumberOfVertSashes_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmboNumberOfVertSashes.SelectionChangeCommitted
        tmrGetSashPosition.Enabled = False          ' DON'T NEED ACCURATE VALUES DURING RE-CONFIG....
        ' SelectionChangeCommitted fires only for a choice made by the user, so setting
        ' SelectedIndex in Load or on refusal does not re-enter here. Val of "5+" is 5, so the
        ' combo never reaches the branches above 5.
        If Val(cmboNumberOfVertSashes.SelectedItem) <> VertSashSensorSelected Then          ' IF SAME SENSOR IS BEING CLICKED - NOTHING TO DO HERE.
            'Data changed
            cmboNumberOfVertSashes.BackColor = Color.Yellow          ' WARN IF CHANGE IS NEEDED
            If ConfirmMessage() = True Then

                ' Same general code to bee run, but move the image to the index value +1
                ' IF ONE OF THE SASH CALIBRATION COMPLETE FORMS IS ON THE SCREEN TURN IT OFF AS CALBRATION WILL BE NEEDED IF SENSOR IS CONFIRMED.
                If lblVerticalSashCalComplete.Visible = True Then lblVerticalSashCalComplete.Visible = False
                If lblHorizontalSashCalComplete.Visible = True Then lblHorizontalSashCalComplete.Visible = False

                Call AVC5_aiScale_2()           ' GET CURRENT SETTING.....WRITE ONLY CAL POINTS - LEAVE REST ALONE (3, 4095, ...)
                WaitTicker(10)
                Dim NumOfVertSashes As Double
                NumOfVertSashes = Val(cmboNumberOfVertSashes.SelectedItem)
                If NumOfVertSashes = 1 Then 'SET TO 30 MIL - SELECTION VERT SENSOR 1
                    AVC5_aiScale2_Type = "3"
                ElseIf NumOfVertSashes = 2 Then
                    AVC5_aiScale2_Type = "3"
                ElseIf NumOfVertSashes = 3 Then
                    AVC5_aiScale2_Type = "6"
                ElseIf NumOfVertSashes = 4 Then
                    AVC5_aiScale2_Type = "6"
                ElseIf NumOfVertSashes = 5 Then
                    AVC5_aiScale2_Type = "6"
                ElseIf NumOfVertSashes > 5 Then
                    AVC5_aiScale2_Type = "6"
                End If
                Call WriteAiSc2()

                AVC5_sashDefVertSashSensors = Val(cmboNumberOfVertSashes.SelectedItem)
                writeSash()

                cmboNumberOfVertSashes.BackColor = Color.White
                ' Keeps the combo and the radio-button handlers agreeing on the current count.
                VertSashSensorSelected = Val(cmboNumberOfVertSashes.SelectedItem)          ' BACK TO TRANSPARENT IF SELECTION IS VALID AND CONFIRMED, WE'RE DONE
                Dim NumOfVertSashes2 As Double
                ' SelectedIndex + 1 equals Val of the item for all five items, so either form
                ' picks the same picture.
                NumOfVertSashes2 = Val(cmboNumberOfVertSashes.SelectedIndex + 1)
                If NumOfVertSashes2 = 1 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood1
                ElseIf NumOfVertSashes2 = 2 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood2
                ElseIf NumOfVertSashes2 = 3 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood3
                ElseIf NumOfVertSashes2 = 4 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood4
                ElseIf NumOfVertSashes2 = 5 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
                ElseIf NumOfVertSashes2 > 5 Then
                    pnlVertSashSensorImg.BackgroundImage = My.Resources.VertHood5
                End If

            Else
                ' Change might have been unwanted - cancel any changes if this is answered 'No' (Cancel, NO)
                cmboNumberOfVertSashes.BackColor = Color.White
                ' Restores the previous item. If VertSashSensorSelected is still 0, this gives -1
                ' and clears the box.
                cmboNumberOfVertSashes.SelectedIndex = VertSashSensorSelected - 1
                VertSashSensorSelected = VertSashSensorSelected
            End If
        End If
        WaitTicker(100)
        GetSashPosition = True                  ' WE are done....start getting sash positions again.....
        tmrGetSashPosition.Enabled = True
        tmrGetSashPosition.Start()              ' Start measuring sash position again
    End Sub

End Class
