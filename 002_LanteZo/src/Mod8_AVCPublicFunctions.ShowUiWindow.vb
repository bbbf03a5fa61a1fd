' Opens one of the program's configuration and tool forms, chosen by a label string, while keeping
' a background data poll from running at the same time. ShowUiWindow first clears the shared
' PollForData flag and waits on PollForDataCompleted so that a poll cycle in progress can finish.
' It then matches the label and prepares the target form's controls from Index1, Index2, the
' firmware level, product keys or mode checkboxes. It displays the form, in most cases modally
' with ShowDialog, and turns polling back on only after that display call returns. The result is 0
' when a case reaches its Return 0 and 1 on every other path, including unmatched labels and
' caught exceptions.
Imports LanteZo.Mod8_AVCPublicFunctions
Imports LanteZo.Mod1_PublicVars
Imports LanteZo.Mod1_AVCPublicVars

Partial Module Mod8_AVCPublicFunctions

    ''' <summary>
    ''' Index1 and Index2 mean different things for each label. Index1 picks a group of controls for
    ''' the actuator and airflow forms, the analog output selection for frmAVC_AoConfig, modal or
    ''' modeless display for frmAVC_System, and the PIDInputSelector value for
    ''' frmAVC_PIDControlInput. Index2 is read only for frmAVC_AoConfig, and other labels ignore
    ''' both. The Object result holds the Integer 0 or 1.
    ''' </summary>
    Function ShowUiWindow(UiWindow As String, Index1 As Integer, Index2 As Integer) As Object
        'This function is used in place of the normal show method for a form,
        'it brings a form into existance if it does not exist
        'and brings the form to the front if it is behind another form.

        Dim LocationArry As System.Drawing.Point
        ' PollForData is cleared first so no new poll cycle starts. The loop below then waits for
        ' the poll Tick to mark the cycle completed before a window is touched.
        PollForData = False
        Dim StartTime As Date = Now

        Dim mstopwatch = System.Diagnostics.Stopwatch.StartNew()
        ' The flag is False only while a poll cycle runs, as when this is called from a click
        ' handled in that cycle's wait. On Windows the poll timer's Tick re-enters during this wait
        ' and, with PollForData False, sets PollForDataCompleted; Mono's timer never re-enters its
        ' Tick, so the flag is set here as that Tick sets it.
        While PollForDataCompleted = False
            ' Unless PollForData is set True again while WaitTicker runs, the first pass sets
            ' PollForDataCompleted and the loop ends, so the wait normally lasts one
            ' WaitTicker(10) call. If PollForDataCompleted is already True on entry, the loop body
            ' never runs.
            WaitTicker(10)
            If PollForData = False Then PollForDataCompleted = True
        End While

        Dim StopTime As Date = Now
        Dim TimeToErrorGen = CalculateTimeBetweenDates(StartTime, StopTime, "Seconds")
        ' Any exception thrown while a form is prepared or shown is caught below. The function
        ' then returns 1 with PollForData still False.
        Try

            ' The match is on these exact labels, which are not always the name of the form that
            ' opens: "frmFirstRun" opens frmEULA, "FrmRevisions" opens frmRevisions,
            ' "frmAVC_DecHex" opens frmAVC_DecBin and "frmAVC_ConfigForm_8x111" opens
            ' frmViewControllerParameters. Callers must pass the label, not the form name.
            Select Case UiWindow
                Case "frmFirstRun"
                    ' ShowDialog blocks until the form closes, so the WindowState and Select calls
                    ' after it act on the form only once the user has dismissed it. The same order
                    ' is used in most cases below.
                    frmEULA.ShowDialog()
                    frmEULA.WindowState = FormWindowState.Normal
                    frmEULA.Select()
                    WaitTicker(10)
                    ' Setting PollForData back to True is the last step of each case, so polling
                    ' stays off for the whole time a modal form is open. Paths that skip this line
                    ' leave polling stopped.
                    PollForData = True
                    Return 0
                Case "frmAVC_Actuator"
                    frmAVC_Actuator.WindowState = FormWindowState.Normal
                    frmAVC_Actuator.Select()
                    ' Index1 = 1 shows the override group and hides the control limits group, and
                    ' Index1 = 2 does the reverse. Any other value keeps whatever visibility the
                    ' two groups already had. These settings are made before ShowDialog so the
                    ' form opens in that state.
                    If Index1 = 1 Then
                        frmAVC_Actuator.gbActuatorOverride.Visible = True
                        frmAVC_Actuator.gbCtrlLimits.SendToBack()
                        frmAVC_Actuator.gbCtrlLimits.Visible = False
                    End If
                    If Index1 = 2 Then
                        frmAVC_Actuator.gbActuatorOverride.SendToBack()
                        frmAVC_Actuator.gbActuatorOverride.Visible = False
                        frmAVC_Actuator.gbCtrlLimits.Visible = True
                    End If
                    frmAVC_Actuator.ShowDialog()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_AiConfig"
                    ' The frmAVC_AiConfig label opens frmAVC_SelectSetpointInput without closing
                    ' the other identification-type forms, unlike the frmAVC_SelectSetpointInput
                    ' label.
                    frmAVC_SelectSetpointInput.ShowDialog()
                    frmAVC_SelectSetpointInput.WindowState = FormWindowState.Normal
                    frmAVC_SelectSetpointInput.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_Airflow"


                    'This code needed to disable user configureable sensor pair wiring configuration
                    If My.Settings.SoftwareProductKeys = TestTunnelKey Then
                        Index1 = 2
                    End If
                    If My.Settings.SoftwareProductKeys = RecTestTunnelKey Then
                        Index1 = 2
                    End If
                    If frmCommunications.chkCalibrationMode.Checked = True Then
                        Index1 = 2
                    End If
                    If frmCommunications.chkFactoryMode.Checked = True Then
                        Index1 = 2
                    End If



                    ' Case 1 disables pnlEnable and hides the four amplitude threshold boxes, both
                    ' LFEC percent boxes and Labels 14, 15, 25, 31 and 32. Case 2 reverses every
                    ' one of these settings. Values of Index1 other than 1 or 2 leave the controls
                    ' as they were.
                    Select Case Index1

                        Case 1
                            frmAVC_Airflow.pnlEnable.Enabled = False
                            frmAVC_Airflow.Label14.Visible = False
                            frmAVC_Airflow.txtSensor1AmplitudeThreshold.Visible = False
                            frmAVC_Airflow.txtSensor2AmplitudeThreshold.Visible = False
                            frmAVC_Airflow.txtSensor3AmplitudeThreshold.Visible = False
                            frmAVC_Airflow.txtSensor4AmplitudeThreshold.Visible = False
                            frmAVC_Airflow.txtSensorPair1LfecPercent.Visible = False
                            frmAVC_Airflow.txtSensorPair2LfecPercent.Visible = False
                            frmAVC_Airflow.Label15.Visible = False
                            frmAVC_Airflow.Label25.Visible = False
                            frmAVC_Airflow.Label31.Visible = False
                            frmAVC_Airflow.Label32.Visible = False

                        Case 2
                            frmAVC_Airflow.pnlEnable.Enabled = True
                            frmAVC_Airflow.Label14.Visible = True
                            frmAVC_Airflow.txtSensor1AmplitudeThreshold.Visible = True
                            frmAVC_Airflow.txtSensor2AmplitudeThreshold.Visible = True
                            frmAVC_Airflow.txtSensor3AmplitudeThreshold.Visible = True
                            frmAVC_Airflow.txtSensor4AmplitudeThreshold.Visible = True
                            frmAVC_Airflow.Label15.Visible = True
                            frmAVC_Airflow.Label25.Visible = True
                            frmAVC_Airflow.txtSensorPair1LfecPercent.Visible = True
                            frmAVC_Airflow.txtSensorPair2LfecPercent.Visible = True
                            frmAVC_Airflow.Label31.Visible = True
                            frmAVC_Airflow.Label32.Visible = True
                    End Select
                    ' All visibility changes above are made before ShowDialog, so they are what
                    ' the user sees when the airflow form opens.
                    frmAVC_Airflow.ShowDialog()
                    frmAVC_Airflow.WindowState = FormWindowState.Normal
                    frmAVC_Airflow.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_AirflowSetpointRange"
                    frmAVC_AirflowSetpointRange.ShowDialog()
                    frmAVC_AirflowSetpointRange.WindowState = FormWindowState.Normal
                    frmAVC_AirflowSetpointRange.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_Alarms"
                    frmAVC_Alarms.WindowState = FormWindowState.Normal
                    frmAVC_Alarms.Select()
                    ' Val parses the leading number of the firmware string as a Double, so the
                    ' large constant compares without Integer overflow. Text with no leading
                    ' digits gives 0 and hides both groups. For example, "5000000046" shows them
                    ' and "5000000045" hides them.
                    If Val(FirmwareLevelTest) > 5000000045 Then
                        frmAVC_Alarms.gbActuatorFaultAlarmSettings.Visible = True
                        frmAVC_Alarms.gbRebeep.Visible = True
                    Else
                        frmAVC_Alarms.gbActuatorFaultAlarmSettings.Visible = False
                        frmAVC_Alarms.gbRebeep.Visible = False
                    End If
                    frmAVC_Alarms.ShowDialog()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_AoConfig"
                    With frmAVC_AoConfig
                        ' Index2 = 1 gives a reduced view: both parameter panels, the output
                        ' selector panel and the menu strip are hidden, and Label16 is set to CFM.
                        ' Any other Index2 shows those controls. Label16 is written only on the
                        ' reduced path.
                        If Index2 = 1 Then
                            .PanelAoConfigConfigParms1.Visible = False
                            .PanelAoConfigConfigParms2.Visible = False
                            .pnlAnalogOutputSelect.Visible = False
                            .Label16.Text = "CFM"
                            .MenuStrip1.Visible = False
                        Else
                            .PanelAoConfigConfigParms1.Visible = True
                            .PanelAoConfigConfigParms2.Visible = True
                            .pnlAnalogOutputSelect.Visible = True
                            .MenuStrip1.Visible = True
                        End If
                        ' SelectedIndex accepts -1 for no selection or an index below the item
                        ' count. Any other Index1 makes the ComboBox throw
                        ' ArgumentOutOfRangeException, which the Catch handles, so the form is not
                        ' shown and the function returns 1.
                        .cmboAnalogOutputSelect.SelectedIndex = Index1
                        .WindowState = FormWindowState.Normal
                        .ShowDialog()
                        .Select()
                    End With

                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_CfmAdjust"
                    frmAVC_CfmAdjust.ShowDialog()
                    frmAVC_CfmAdjust.WindowState = FormWindowState.Normal
                    frmAVC_CfmAdjust.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmCommunications"
                    frmCommunications.ShowDialog()
                    frmCommunications.WindowState = FormWindowState.Normal
                    frmCommunications.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0

                Case "frmAVC_Controls"
                    ' The frmAVC_Controls label opens frmAVC_PIDControlInput without assigning
                    ' PIDInputSelector, so the form keeps whatever value that property last held.
                    frmAVC_PIDControlInput.ShowDialog()
                    frmAVC_PIDControlInput.WindowState = FormWindowState.Normal
                    frmAVC_PIDControlInput.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_Identification"
                    'Close all other identification type forms
                    frmAVC_BACnetCommunicationsTools.Close()
                    frmAVC_SelectSetpointInput.Close()

                    ' The identification, setpoint input, units select and BACnet tools forms each
                    ' close some of the others before opening, but the sets differ. This label
                    ' closes BACnet tools and setpoint input and leaves units select alone.
                    frmAVC_Identification.ShowDialog()
                    frmAVC_Identification.WindowState = FormWindowState.Normal
                    frmAVC_Identification.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmLFECLowThresholdConfig"
                    frmLFECLowThresholdConfig.ShowDialog()
                    frmLFECLowThresholdConfig.WindowState = FormWindowState.Normal
                    frmLFECLowThresholdConfig.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_Main"
                    frmAVC_Main.ShowDialog()
                    ' Unlike the other cases, this one calls Activate rather than Select after the
                    ' dialog returns.
                    frmAVC_Main.Activate()
                    frmAVC_Main.WindowState = FormWindowState.Normal
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "FrmRevisions"
                    frmRevisions.ShowDialog()
                    frmRevisions.WindowState = FormWindowState.Normal
                    frmRevisions.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_SelectFormToDisplay"
                    frmAVC_SelectFormToDisplay.ShowDialog()
                    frmAVC_SelectFormToDisplay.WindowState = FormWindowState.Normal
                    frmAVC_SelectFormToDisplay.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_SelectSetpointInput"

                    'Close the other Identification type forms
                    frmAVC_Identification.Close()
                    frmAVC_BACnetCommunicationsTools.Close()

                    frmAVC_SelectSetpointInput.ShowDialog()
                    frmAVC_SelectSetpointInput.WindowState = FormWindowState.Normal
                    frmAVC_SelectSetpointInput.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_Setpoints"
                    frmAVC_SelectSetpointInput.ShowDialog()
                    frmAVC_SelectSetpointInput.WindowState = FormWindowState.Normal
                    frmAVC_SelectSetpointInput.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAbout"
                    frmAbout.ShowDialog()
                    frmAbout.WindowState = FormWindowState.Normal
                    frmAbout.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_System"

                    ' Index1 = 1 shows the form modally. Any other value uses Show, which returns
                    ' at once, so polling is switched back on while frmAVC_System is still open.
                    ' For example, Index1 = 0 takes the modeless path.
                    If Index1 = 1 Then
                        frmAVC_System.ShowDialog()
                        frmAVC_System.WindowState = FormWindowState.Normal
                        frmAVC_System.Select()
                    Else
                        frmAVC_System.Show()
                        frmAVC_System.WindowState = FormWindowState.Normal
                        frmAVC_System.Select()
                    End If
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_PIDControlInput"
                    ' The selector is assigned before ShowDialog so the value is in place when the
                    ' form is displayed. Index1 is copied here without any range check.
                    frmAVC_PIDControlInput.PIDInputSelector = Index1
                    frmAVC_PIDControlInput.ShowDialog()
                    frmAVC_PIDControlInput.WindowState = FormWindowState.Normal
                    frmAVC_PIDControlInput.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_EncodeDecodeDataFile"
                    frmAVC_EncodeDecodeDataFile.ShowDialog()
                    frmAVC_EncodeDecodeDataFile.WindowState = FormWindowState.Normal
                    frmAVC_EncodeDecodeDataFile.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_UnitsSelect"
                    ' Only the BACnet tools form is closed for this label; the identification and
                    ' setpoint input forms are left as they are.
                    frmAVC_BACnetCommunicationsTools.Close()
                    frmAVC_UnitsSelect.ShowDialog()
                    frmAVC_UnitsSelect.WindowState = FormWindowState.Normal
                    frmAVC_UnitsSelect.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_BACnetCommunicationsTools"
                    'Close the other identifications before showing
                    frmAVC_UnitsSelect.Close()
                    frmAVC_Identification.Close()

                    frmAVC_BACnetCommunicationsTools.ShowDialog()
                    frmAVC_BACnetCommunicationsTools.WindowState = FormWindowState.Normal
                    frmAVC_BACnetCommunicationsTools.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                ' This label and frmDisplayDTuneCalcValues match but run nothing. Control leaves
                ' the Select and reaches Return 1 with PollForData still False and no form shown.
                Case "frmDynamicTune"
                    'Form Moved to frmAVC_SystemAndControls
                Case "frmDisplayDTuneCalcValues"


                Case "frmAVC_DecHex"
                    frmAVC_DecBin.ShowDialog()
                    frmAVC_DecBin.WindowState = FormWindowState.Normal
                    frmAVC_DecBin.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                ' This case shows the form and sets PollForData True but has no Return 0. It falls
                ' out of the Select, and the function returns 1.
                Case "frmAVC_config"
                    frmAVC_Config.ShowDialog()
                    frmAVC_Config.WindowState = FormWindowState.Normal
                    frmAVC_Config.Select()
                    WaitTicker(10)
                    PollForData = True

                ' Three labels open frmViewControllerParameters. This one and
                ' frmAVC_ConfigForm_8x111 set Location to 150,150, while frmAVC_ConfigFormPg1_8x11
                ' uses 100,100. In each, Location and BringToFront run after ShowDialog returns.
                Case "frmViewControllerParameters"
                    frmViewControllerParameters.ShowDialog()
                    frmViewControllerParameters.Location = New Point(150, 150)
                    frmViewControllerParameters.WindowState = FormWindowState.Normal
                    frmViewControllerParameters.BringToFront()
                    WaitTicker(10)
                    PollForData = True
                    Return 0

                Case "frmAVC_ConfigForm_8x111"
                    frmViewControllerParameters.ShowDialog()
                    frmViewControllerParameters.Location = New Point(150, 150)
                    frmViewControllerParameters.WindowState = FormWindowState.Normal
                    frmViewControllerParameters.BringToFront()
                    WaitTicker(10)
                    PollForData = True
                    Return 0

                Case "frmAVC_ConfigFormPg1_8x11"
                    frmViewControllerParameters.ShowDialog()
                    frmViewControllerParameters.Location = New Point(100, 100)
                    frmViewControllerParameters.WindowState = FormWindowState.Normal
                    frmViewControllerParameters.BringToFront()
                    WaitTicker(10)
                    PollForData = True
                    Return 0

                Case "frmAVC_ConfigFormPg2_8x11"
                    ' This label opens its own form and sets its Location to 200,200, again after
                    ' the dialog returns.
                    frmAVC_ConfigFormPg2_8x11.ShowDialog()
                    frmAVC_ConfigFormPg2_8x11.Location = New Point(200, 200)
                    frmAVC_ConfigFormPg2_8x11.WindowState = FormWindowState.Normal
                    frmAVC_ConfigFormPg2_8x11.BringToFront()
                    WaitTicker(10)
                    PollForData = True
                    Return 0

                Case "frmAVC_DiConfig"
                    frmAVC_DiConfig.ShowDialog()
                    frmAVC_DiConfig.WindowState = FormWindowState.Normal
                    frmAVC_DiConfig.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_DisplayAndIoFilters"
                    frmAVC_DisplayAndIoFilters.ShowDialog()
                    frmAVC_DisplayAndIoFilters.WindowState = FormWindowState.Normal
                    frmAVC_DisplayAndIoFilters.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_ConfigOutputs"
                    frmAVC_ConfigOutputs.ShowDialog()
                    frmAVC_ConfigOutputs.WindowState = FormWindowState.Normal
                    frmAVC_ConfigOutputs.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_FhmMasterTable"
                    frmAVC_FhmMasterTable.ShowDialog()
                    frmAVC_FhmMasterTable.WindowState = FormWindowState.Normal
                    frmAVC_FhmMasterTable.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_ConfigureFumehoodType"
                    ' The panel is visible only when the firmware value exceeds the constant, and
                    ' it is then enabled only while AVC_HibernateMode is False. When the firmware
                    ' test fails, the panel is hidden and its Enabled setting is left unchanged.
                    If Val(FirmwareLevelTest) > 5000000045 Then
                        frmAVC_ConfigureFumehoodType.pnl5000000046.Visible = True
                        If AVC_HibernateMode = False Then
                            frmAVC_ConfigureFumehoodType.pnl5000000046.Enabled = True
                        Else
                            frmAVC_ConfigureFumehoodType.pnl5000000046.Enabled = False
                        End If
                    Else
                        frmAVC_ConfigureFumehoodType.pnl5000000046.Visible = False
                    End If

                    frmAVC_ConfigureFumehoodType.ShowDialog()
                    frmAVC_ConfigureFumehoodType.WindowState = FormWindowState.Normal
                    frmAVC_ConfigureFumehoodType.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_CalibrateSash"
                    frmAVC_CalibrateSash.ShowDialog()
                    frmAVC_CalibrateSash.WindowState = FormWindowState.Normal
                    frmAVC_CalibrateSash.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_ConfigurePurgeMode"
                    frmAVC_ConfigurePurgeMode.ShowDialog()
                    frmAVC_ConfigurePurgeMode.WindowState = FormWindowState.Normal
                    frmAVC_ConfigurePurgeMode.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_ConfigureControlSetpoints"
                    frmAVC_ConfigureControlSetpoints.ShowDialog()
                    frmAVC_ConfigureControlSetpoints.WindowState = FormWindowState.Normal
                    frmAVC_ConfigureControlSetpoints.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_ConfigureAlarms"
                    ' This uses the same firmware gate as the fume hood type form but has no
                    ' hibernate check, so the panel's Enabled state is never changed here.
                    If Val(FirmwareLevelTest) > 5000000045 Then
                        frmAVC_ConfigureAlarms.pnl5000000046.Visible = True
                    Else
                        frmAVC_ConfigureAlarms.pnl5000000046.Visible = False
                    End If
                    frmAVC_ConfigureAlarms.ShowDialog()
                    frmAVC_ConfigureAlarms.WindowState = FormWindowState.Normal
                    frmAVC_ConfigureAlarms.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_VelAdjust"
                    frmAVC_VelAdjust.ShowDialog()
                    frmAVC_VelAdjust.WindowState = FormWindowState.Normal
                    frmAVC_VelAdjust.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_ActuatorPositionFeedbackAdjust"
                    frmAVC_ActuatorPositionFeedbackAdjust.ShowDialog()
                    frmAVC_ActuatorPositionFeedbackAdjust.WindowState = FormWindowState.Normal
                    frmAVC_ActuatorPositionFeedbackAdjust.Select()
                    WaitTicker(10)
                    PollForData = True
                    Return 0
                Case "frmAVC_CameraSelect"
                    ' This case sets WindowState after the dialog but calls neither Select nor
                    ' Activate.
                    frmAVC_CameraSelect.ShowDialog()
                    frmAVC_CameraSelect.WindowState = FormWindowState.Normal
                    WaitTicker(10)
                    PollForData = True
                    Return 0



            End Select
        Catch ex As Exception
            ' Outside debug mode the exception is dropped without any message, and the caller sees
            ' only the result 1.
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        ' This is reached by unmatched labels, the two empty cases, frmAVC_config and any caught
        ' exception. Only the frmAVC_config path has already set PollForData True.
        Return 1
    End Function
End Module
