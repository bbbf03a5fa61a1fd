' Fills a printable configuration page from stored controller settings each time the form is
' activated. Values come from module-level AVC5_ variables and go straight into labels, covering
' four analog input scales, three analog outputs, the PID loop, dynamic tuning, display filters
' and sash geometry. Numeric codes are turned into text through Select Case blocks, and a code
' with no matching Case leaves that label's text as it was. Some values are scaled before display:
' filters are inverted to percentages, gains are multiplied, and feet are converted to inches. A
' single Try guards everything, so one failing assignment stops the rest of the page from filling.
Partial Public Class frmAVC_ConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Activated event rather than once on load, so the labels and the print date are
    ''' rewritten each time the form regains focus and show whatever the variables hold at that
    ''' moment.
    ''' </summary>
    Private Sub frmConfigForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'fills in the number values
        lblPrintDate.Text = Now
        ' When any assignment inside this block throws, control jumps to the Catch and every later
        ' label keeps its earlier or designer text.
        Try
            'input calibration data for vreg=5v
            lblInputFullScale1.Text = AVC5_aiScale1_FullScaleInput
            lblInputVrefVolts1.Text = AVC5_aiScale1_Vref
            lblADCHwdPinMin1.Text = AVC5_aiScale1_PrimaryCal1x
            lblConnectorHwdInputMin1.Text = AVC5_aiScale1_PrimaryCal1y
            lblADCHwdPinMax1.Text = AVC5_aiScale1_PrimaryCal2x
            lblConnectorHwdInputMax1.Text = AVC5_aiScale1_PrimaryCal2y

            ' Codes 1 to 5 are named here; 0 or any other code leaves lblInputType1 showing its
            ' previous text.
            Select Case AVC5_aiScale1_Type
                Case 1
                    lblInputType1.Text = "Voltage"
                Case 2
                    lblInputType1.Text = "Current"
                Case 3
                    lblInputType1.Text = "Resistance"
                Case 4
                    lblInputType1.Text = "Thermistor"
                Case 5
                    lblInputType1.Text = "Raw"
            End Select
            ' TypeP1 to TypeP4 fill the minimum input, scaled minimum, maximum input and scaled
            ' maximum labels, giving two points of the type's scaling.
            lblInputMin1.Text = AVC5_aiScale1_TypeP1
            lblInputScaledMin1.Text = AVC5_aiScale1_TypeP2
            lblInputMax1.Text = AVC5_aiScale1_TypeP3
            lblInputScaledMax1.Text = AVC5_aiScale1_TypeP4

            ' The secondary calibration pairs go to low and high cal point labels, with x and y in
            ' separate labels.
            lblLowCalPoint1_1_1.Text = AVC5_aiScale1_SecondaryCal1x
            lblLowCalPoint1_2_1.Text = AVC5_aiScale1_SecondaryCal1y
            lblHighCalPoint2_1_1.Text = AVC5_aiScale1_SecondaryCal2x
            lblHighCalPoint2_2_1.Text = AVC5_aiScale1_SecondaryCal2y

            lblMinInputRail1.Text = AVC5_aiScale1_MinInput
            lblMaxInputRail1.Text = AVC5_aiScale1_MaxInput

            'input calibration data for vreg=10v
            lblInputFullScale2.Text = AVC5_aiScale2_FullScaleInput
            ' Scale 2 follows exactly the same label mapping as scale 1, so a change to one block
            ' usually needs the same change in the other three.
            lblInputVrefVolts2.Text = AVC5_aiScale2_Vref
            lblADCHwdPinMin2.Text = AVC5_aiScale2_PrimaryCal1x
            lblConnectorHwdInputMin2.Text = AVC5_aiScale2_PrimaryCal1y
            lblADCHwdPinMax2.Text = AVC5_aiScale2_PrimaryCal2x
            lblConnectorHwdInputMax2.Text = AVC5_aiScale2_PrimaryCal2y

            Select Case AVC5_aiScale2_Type
                Case 1
                    lblInputType2.Text = "Voltage"
                Case 2
                    lblInputType2.Text = "Current"
                Case 3
                    lblInputType2.Text = "Resistance"
                Case 4
                    lblInputType2.Text = "Thermistor"
                Case 5
                    lblInputType2.Text = "Raw"
            End Select
            lblInputMin2.Text = AVC5_aiScale2_TypeP1
            lblInputScaledMin2.Text = AVC5_aiScale2_TypeP2
            lblInputMax2.Text = AVC5_aiScale2_TypeP3
            lblInputScaledMax2.Text = AVC5_aiScale2_TypeP4

            lblLowCalPoint1_1_2.Text = AVC5_aiScale2_SecondaryCal1x
            lblLowCalPoint1_2_2.Text = AVC5_aiScale2_SecondaryCal1y
            lblHighCalPoint2_1_2.Text = AVC5_aiScale2_SecondaryCal2x
            lblHighCalPoint2_2_2.Text = AVC5_aiScale2_SecondaryCal2y

            lblMinInputRail2.Text = AVC5_aiScale2_MinInput
            lblMaxInputRail2.Text = AVC5_aiScale2_MaxInput

            'input calibration data for vreg disabled
            lblInputFullScale3.Text = AVC5_aiScale3_FullScaleInput
            ' Scale 3 uses the same mapping, with every label name ending in 3.
            lblInputVrefVolts3.Text = AVC5_aiScale3_Vref
            lblADCHwdPinMin3.Text = AVC5_aiScale3_PrimaryCal1x
            lblConnectorHwdInputMin3.Text = AVC5_aiScale3_PrimaryCal1y
            lblADCHwdPinMax3.Text = AVC5_aiScale3_PrimaryCal2x
            lblConnectorHwdInputMax3.Text = AVC5_aiScale3_PrimaryCal2y

            Select Case AVC5_aiScale3_Type
                Case 1
                    lblInputType3.Text = "Voltage"
                Case 2
                    lblInputType3.Text = "Current"
                Case 3
                    lblInputType3.Text = "Resistance"
                Case 4
                    lblInputType3.Text = "Thermistor"
                Case 5
                    lblInputType3.Text = "Raw"
            End Select
            lblInputMin3.Text = AVC5_aiScale3_TypeP1
            lblInputScaledMin3.Text = AVC5_aiScale3_TypeP2
            lblInputMax3.Text = AVC5_aiScale3_TypeP3
            lblInputScaledMax3.Text = AVC5_aiScale3_TypeP4

            lblLowCalPoint1_1_3.Text = AVC5_aiScale3_SecondaryCal1x
            lblLowCalPoint1_2_3.Text = AVC5_aiScale3_SecondaryCal1y
            lblHighCalPoint2_1_3.Text = AVC5_aiScale3_SecondaryCal2x
            lblHighCalPoint2_2_3.Text = AVC5_aiScale3_SecondaryCal2y

            lblMinInputRail3.Text = AVC5_aiScale3_MinInput
            lblMaxInputRail3.Text = AVC5_aiScale3_MaxInput

            'input calibration data for subnet
            lblInputFullScale4.Text = AVC5_aiScale4_FullScaleInput
            ' Scale 4 uses the same mapping, with every label name ending in 4.
            lblInputVrefVolts4.Text = AVC5_aiScale4_Vref
            lblADCHwdPinMin4.Text = AVC5_aiScale4_PrimaryCal1x
            lblConnectorHwdInputMin4.Text = AVC5_aiScale4_PrimaryCal1y
            lblADCHwdPinMax4.Text = AVC5_aiScale4_PrimaryCal2x
            lblConnectorHwdInputMax4.Text = AVC5_aiScale4_PrimaryCal2y

            Select Case AVC5_aiScale4_Type
                Case 1
                    lblInputType4.Text = "Voltage"
                Case 2
                    lblInputType4.Text = "Current"
                Case 3
                    lblInputType4.Text = "Resistance"
                Case 4
                    lblInputType4.Text = "Thermistor"
                Case 5
                    lblInputType4.Text = "Raw"
            End Select
            lblInputMin4.Text = AVC5_aiScale4_TypeP1
            lblInputScaledMin4.Text = AVC5_aiScale4_TypeP2
            lblInputMax4.Text = AVC5_aiScale4_TypeP3
            lblInputScaledMax4.Text = AVC5_aiScale4_TypeP4

            lblLowCalPoint1_1_4.Text = AVC5_aiScale4_SecondaryCal1x
            lblLowCalPoint1_2_4.Text = AVC5_aiScale4_SecondaryCal1y
            lblHighCalPoint2_1_4.Text = AVC5_aiScale4_SecondaryCal2x
            lblHighCalPoint2_2_4.Text = AVC5_aiScale4_SecondaryCal2y

            lblMinInputRail4.Text = AVC5_aiScale4_MinInput
            lblMaxInputRail4.Text = AVC5_aiScale4_MaxInput
            'output scaling
            Select Case AVC5_AoCfg1Mode
                ' Output mode codes 0 to 4 name the signal source; any other value leaves
                ' lblSignalSource1 unchanged.
                Case 0
                    lblSignalSource1.Text = "OFF"
                Case 1
                    lblSignalSource1.Text = "MEASURED VOL."
                Case 2
                    lblSignalSource1.Text = "FACE VELOCITY"
                Case 3
                    lblSignalSource1.Text = "SASH %OPEN"
                Case 4
                    lblSignalSource1.Text = "VALVE %OPEN"
            End Select
            ' The signal type is shown as the raw AoCfg1 value, with no lookup.
            lblSignalType1.Text = AVC5_AoCfg1
            ' The full-scale output passes through ConvertCfmToUiUnits before display, unlike the
            ' calibration points and clamps below.
            lblFsOutput1.Text = ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput)
            ' The filter is shown as (1 - coefficient) * 100 with a percent sign. For example, a
            ' coefficient of 0.8 gives 0.2 * 100 = 20, which shows as "20%".
            lblAirflowVolumeFilter1.Text = ((1 - AVC5_AoCfmFilter) * 100).ToString & "%"
            lblFaceVelocityFilter1.Text = ((1 - AVC5_AOFvFilter) * 100).ToString & "%"
            ' The output calibration points and min/max clamps are shown unscaled.
            lblCalPoint1_1_1.Text = AVC5_aoScale1Cal1x
            lblCalPoint1_2_1.Text = AVC5_aoScale1Cal1y
            lblCalPoint2_1_1.Text = AVC5_aoScale1Cal2x
            lblCalPoint2_2_1.Text = AVC5_aoScale1Cal2y
            lblMinOutputClamp1.Text = AVC5_aoScale1MinOutput
            lblMaxOutputClamp1.Text = AVC5_aoScale1Maxoutput


            Select Case AVC5_AoCfg2Mode
                Case 0
                    lblSignalSource2.Text = "OFF"
                Case 1
                    lblSignalSource2.Text = "MEASURED VOL."
                Case 2
                    lblSignalSource2.Text = "FACE VELOCITY"
                Case 3
                    lblSignalSource2.Text = "SASH %OPEN"
                Case 4
                    lblSignalSource2.Text = "VALVE %OPEN"
            End Select

            lblSignalType2.Text = AVC5_AoCfg2
            lblFsOutput2.Text = ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput)
            ' These use the same shared AoCfmFilter and AOFvFilter as output 1, so all three
            ' outputs always show identical filter percentages.
            lblAirflowVolumeFilter2.Text = ((1 - AVC5_AoCfmFilter) * 100).ToString & "%"
            lblFaceVelocityFilter2.Text = ((1 - AVC5_AOFvFilter) * 100).ToString & "%"

            lblCalPoint1_1_2.Text = AVC5_aoScale2Cal1x
            lblCalPoint1_2_2.Text = AVC5_aoScale2Cal1y
            lblCalPoint2_1_2.Text = AVC5_aoScale2Cal2x
            lblCalPoint2_2_2.Text = AVC5_aoScale2Cal2y
            lblMinOutputClamp2.Text = AVC5_aoScale2MinOutput
            lblMaxOutputClamp2.Text = AVC5_aoScale2Maxoutput


            ' Output 3 repeats the same mode lookup and label mapping as outputs 1 and 2.
            Select Case AVC5_AoCfg3Mode
                Case 0
                    lblSignalSource3.Text = "OFF"
                Case 1
                    lblSignalSource3.Text = "MEASURED VOL."
                Case 2
                    lblSignalSource3.Text = "FACE VELOCITY"
                Case 3
                    lblSignalSource3.Text = "SASH %OPEN"
                Case 4
                    lblSignalSource3.Text = "VALVE %OPEN"
            End Select

            lblSignalType3.Text = AVC5_AoCfg3

            lblFsOutput3.Text = ConvertCfmToUiUnits(AVC5_aoScale3FullScaleOutput)
            lblAirflowVolumeFilter3.Text = ((1 - AVC5_AoCfmFilter) * 100).ToString & "%"
            lblFaceVelocityFilter3.Text = ((1 - AVC5_AOFvFilter) * 100).ToString & "%"
            lblCalPoint1_1_3.Text = AVC5_aoScale3Cal1x
            lblCalPoint1_2_3.Text = AVC5_aoScale3Cal1y
            lblCalPoint2_1_3.Text = AVC5_aoScale3Cal2x
            lblCalPoint2_2_3.Text = AVC5_aoScale3Cal2y
            lblMinOutputClamp3.Text = AVC5_aoScale3MinOutput
            lblMaxOutputClamp3.Text = AVC5_aoScale3Maxoutput


            ' Action 1 shows "Direct" and 2 shows "Indirect"; any other value leaves the label as
            ' it was.
            Select Case AVC5_flPid_Action
                Case 1
                    lblPIDControlAction.Text = "Direct"
                Case 2
                    lblPIDControlAction.Text = "Indirect"
            End Select
            lblSetpointOffset.Text = ConvertCfmToUiUnits(AVC5_cfmBiasSetValue)
            ' The deadband label is filled from AVC5_flPid_BacPrioLvl. Val parses its leading
            ' numeric text, giving 0 when there is none, and the result is multiplied by 100. Str
            ' puts a leading space before non-negative numbers, so "0.05" shows as " 5%".
            lblPercentDeadband.Text = Str(Val(AVC5_flPid_BacPrioLvl) * 100).ToString & "%"
            ' The output limits get only a percent sign appended, with no scaling, so they are
            ' assumed to be stored as percentages already.
            lblPercentControlOutputMin.Text = AVC5_actLimit_lo & "%"
            lblPercentControlOutputMax.Text = AVC5_actLimit_hi & "%"

            lblControlValueP.Text = Str(Format((Val(AVC5_flPid_P)) * 100, "#.00"))
            lblControlValueI.Text = Str(Format(Val(AVC5_flPid_I) * 10000, "#.00"))

            ' The minimum-flow value, where the label says the valve closes, uses the same unit
            ' conversion as the setpoint offset.
            lblCloseValveWhenSPCFM.Text = ConvertCfmToUiUnits(AVC5_flPid_MinFlow)

            ' Dynamic tuning shows a low and a high point for each of P and I, each pairing a DP
            ' value with a gain. The gains are multiplied by Pmult or Imult, and "#0.00" keeps the
            ' leading zero, so 0.5 shows as "0.50".
            lblDTuneLowDPp.Text = Format(Val(AVC5_KpCalLowDp), "#0.00")
            lblDTuneLowKp.Text = Format(Val(AVC5_KpCalLowIntegral) * Pmult, "#0.00")
            lblDTuneHighDPp.Text = Format(Val(AVC5_KpCalHighDp), "#0.00")
            lblDTuneHighKp.Text = Format(Val(AVC5_KpCalHighIntegral) * Pmult, "#0.00")
            ' The filter is multiplied by 100 and shown with one decimal, so 0.25 shows as
            ' "25.0%".
            lblDtuneFilterP.Text = Format(Val(AVC5_KpCalFilter * 100), "#0.0") & "%"
            lblDTuneLowDPi.Text = Format(Val(AVC5_KiCalLowDp), "#0.00")
            lblDTuneLowKi.Text = Format(Val(AVC5_KiCalLowIntegral) * Imult, "#0.00")
            lblDTuneHighDPi.Text = Format(Val(AVC5_KiCalHighDp), "#0.00")
            lblDTuneHighKi.Text = Format(Val(AVC5_KiCalHighIntegral) * Imult, "#0.00")
            lblDtuneFilterI.Text = Format(Val(AVC5_KiCalFilter) * 100, "#0.0") & "%"


            ' One setting drives both the face velocity and airflow labels: 0 shows Disabled, 1
            ' shows Enabled, and any other value leaves both labels unchanged.
            Select Case Val(AVC5_DisplayedFvSecondFilter)
                Case 0
                    lblFaceVelocityFilterNorverix.Text = "Disabled"
                    lblAirflowVolumeFilterNorverix.Text = "Disabled"
                Case 1
                    lblFaceVelocityFilterNorverix.Text = "Enabled"
                    lblAirflowVolumeFilterNorverix.Text = "Enabled"

            End Select


            ' The displayed filters use the same (1 - coefficient) * 100 inversion as the output
            ' filters.
            lblAirflowVolumeFilterFiFo.Text = ((1 - AVC5_DisplayedCfmFilter) * 100).ToString & "%"
            lblFaceVelocityFilterFiFo.Text = ((1 - AVC5_DisplayedFvFilter) * 100).ToString & "%"

            ' Sash dimensions are stored in feet and shown in inches with one decimal, so 2.5 ft
            ' shows as "30.0".
            lblMaxVertSashWidth.Text = Format(AVC5_sashDefMaxVertWidthFt * 12, "0.0")
            lblMaxVertSashHeight.Text = Format(AVC5_sashDefMaxVertHeightFt * 12, "0.0")
            lblMaxHorzSashWidth.Text = Format(AVC5_sashDefMaxHorzWidthFt * 12, "0.0")
            lblMaxHorzSashHeight.Text = Format(AVC5_sashDefMaxHorzHeightFt * 12, "0.0")
            lblBypassSlotHeight.Text = Format(AVC5_sashDefBypassSlotHeightFt * 12, "0.0")
            lblAirfoilSlotHeight.Text = Format(AVC5_sashDefAirFoilSlotHeightFt * 12, "0.0")

            ' Sash mode codes 0 to 3 select which sash inputs the hood has.
            Select Case AVC5_sashDefSashMode
                Case 0
                    lblHoodSashType.Text = "No Sash Inputs"
                Case 1
                    lblHoodSashType.Text = "Vertical Only"
                Case 2
                    lblHoodSashType.Text = "Horizontal Only"
                Case 3
                    lblHoodSashType.Text = "Vertical and Horizontal"
            End Select


        Catch ex As Exception
            ' Errors appear only when DebugModeFlag is set, as two message boxes showing the
            ' message and then the stack trace. Otherwise they are swallowed and the page stays
            ' partly filled.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub
End Class
