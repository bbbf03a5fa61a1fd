Partial Public Class frmViewTransmitterParameters
    Inherits System.Windows.Forms.Form

    Private Sub frmViewTransmitterParameters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'hide date timestamp
        lblDateTimeStamp.Visible = False

        'ADJUSTMENT
        lblAdj_adjVol0.Text = adjCfm0
        lblAdj_adjVol1.Text = adjCfm1
        ' Airflow values go through ConvertCfmToUiUnits and get UiUnitsText appended, so these
        ' labels follow the unit chosen for the UI. Hz values and raw sensor readings further down
        ' are shown as stored.
        lblAdj_maxCfm1_2.Text = ConvertCfmToUiUnits(maxCfm1_2) & " " & UiUnitsText
        lblAdj_maxCfm3_4.Text = ConvertCfmToUiUnits(maxCfm3_4) & " " & UiUnitsText

        'CALIBRATION
        lblCal_sensorOn1.Text = lfecOn1
        lblCal_sensorOn2.Text = lfecOn2
        lblCal_sensorOn3.Text = lfecOn3
        lblCal_sensorOn4.Text = lfecOn4
        lblCal_sensorOff1.Text = lfecOff1
        lblCal_sensorOff2.Text = lfecOff2
        lblCal_sensorOff3.Text = lfecOff3
        lblCal_sensorOff4.Text = lfecOff4
        lblCal_fpmCalLoHz.Text = CfmCal0Ch1_2LowHz
        lblCal_fpmCalLoFpm.Text = ConvertCfmToUiUnits(CfmCal0Ch1_2LowCfm) & " " & UiUnitsText
        lblCal_fpmCalhighHz.Text = CfmCal0Ch1_2HighHz
        lblCal_fpmCalHighFpm.Text = ConvertCfmToUiUnits(CfmCal0Ch1_2HighCfm) & " " & UiUnitsText

        'CONFIGURATION
        lblCfg_flUnits1Display.Text = VolUnitConverter(flUnitsDisplay)
        lblCfg_flUnits1.Text = VolUnitConverter(flUnitsBacnet)
        lblCfg_actCh.Text = ActiveChannels
        ' Val reads only the leading number, so "007" shows as 7 and text with no leading digits
        ' shows as 0.
        lblCfg_macAddr.Text = Val(macAddress)
        lblCfg_bacDevId.Text = BACnetDeviceId
        lblCfg_bacDeviceobjectName.Text = BACnetDeviceObjectName
        lblCfg_bacdeviceobjectDescription.Text = BACnetDeviceObjectDescription
        ' Baud is shown only when the status is exactly 1. BoardInstalled below shows "Yes" for
        ' any nonzero status, so a status of 2 reads "Yes" on the information tab and "BACnet
        ' Hardware Not Installed" here.
        If BACnetBoardStatus = 1 Then
            lblCfg_bacBaud.Text = BACnetSpeed
        Else
            lblCfg_bacBaud.Text = "BACnet Hardware Not Installed"
        End If

        'INFORMATION
        lblInfo_FWRevision.Text = TransmitterVersion
        lblInfo_display_version.Text = DisplayVersion
        lblInfo_eSn.Text = ElecSerialNumber
        lblInfo_Mfgdate.Text = DevMfrDate
        lblInfo_FlashWriteCounter.Text = FlashCount
        lblInfo_TagName.Text = DevTagString
        lblInfo_ModelNumber.Text = DevModelString
        lblInfo_sysInfo1BACnetBoardState.Text = BoardInstalled(BACnetBoardStatus)
        lblInfo_sysInfo1UsbSwitchState.Text = BoardInstalled(UsbPowerStatus)
        lblInfo_sysInfo1DaughterBoardState.Text = BoardInstalled(AccunetBoardStatus)
        lblInfo_sysInfo1AcPowerState.Text = BoardInstalled(AcPowerStatus)
        lblInfo_sysInfo1DisplayConnected.Text = BoardInstalled(DisplayStatus)
        ' Output type and source codes are mapped to display text. An unknown type code is shown
        ' as received, and an unknown source code is shown as blank.
        lblInfo_aoCfg1.Text = AoSignalType(AoCfg1Units)
        lblInfo_aoDataSource1.Text = AoSignalSource(AoCfg1Mode)
        lblInfo_aoOffValue1.Text = ConvertCfmToUiUnits(AoCfg1UserSetting) & " " & UiUnitsText
        lblInfo_aoScale1_FullScaleOutput.Text = ConvertCfmToUiUnits(aoScale1FullScaleOutput) & " " & UiUnitsText
        lblInfo_aoScale1_Cal1x.Text = aoScale1Cal1x
        lblInfo_aoScale1_Cal1y.Text = aoScale1Cal1y
        lblInfo_aoScale1_Cal2x.Text = aoScale1Cal2x
        lblInfo_aoScale1_Cal2y.Text = aoScale1Cal2y
        lblInfo_aoScale1_MinOutput.Text = aoScale1MinOutput
        lblInfo_aoScale1_Maxoutput.Text = aoScale1Maxoutput

        'COMMISSIONING (BALANCER REPORT)
        lblCommisheSn.Text = lblInfo_eSn.Text
        lblCommishTagName.Text = lblInfo_TagName.Text
        lblCommishModelNumber.Text = lblInfo_ModelNumber.Text
        lblCommishMaxCfm.Text = lblAdj_maxCfm1_2.Text
        lblCommishAdjVol1.Text = lblAdj_adjVol0.Text
        lblCommishfpmCalLoHz.Text = lblCal_fpmCalLoHz.Text
        lblCommishfpmCalLoFpm.Text = lblCal_fpmCalLoFpm.Text
        lblCommishfpmCalhighHz.Text = lblCal_fpmCalhighHz.Text
        lblCommishfpmCalHighFpm.Text = lblCal_fpmCalHighFpm.Text
        lblCommishmacAddr.Text = lblCfg_macAddr.Text
        lblCommishbacBaud.Text = lblCfg_bacBaud.Text
        lblCommishbacDevId.Text = lblCfg_bacDevId.Text
        lblCommishbacDeviceobjectName.Text = lblCfg_bacDeviceobjectName.Text
        lblCommishbacdeviceobjectDescription.Text = lblCfg_bacdeviceobjectDescription.Text
        lblCommishaoCfg1.Text = lblInfo_aoCfg1.Text
        lblCommishaoDataSource1.Text = lblInfo_aoDataSource1.Text
        lblCommishaoScale1_FullScaleOutput.Text = lblInfo_aoScale1_FullScaleOutput.Text

        'show the tab asked for by the main form
        If ViewParameterSettings = "Tab Commissioning Page" Then
            tcTransmitterParameters.SelectedTab = TabCommissioningPage
        Else
            tcTransmitterParameters.SelectedTab = TabAdjustment
        End If

    End Sub

    ''' <summary>
    ''' Clears the print stamp and the shared FormPrinted flag on close, so a later open does not
    ''' report the form as printed.
    ''' </summary>
    Private Sub frmViewTransmitterParameters_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        lblDateTimeStamp.Visible = False
        FormPrinted = False
    End Sub

    ''' <summary>
    ''' status is untyped and tested only against zero, so any nonzero value, negatives included,
    ''' gives "Yes".
    ''' </summary>
    Private Function BoardInstalled(ByVal status) As String
        If status <> 0 Then
            BoardInstalled = "Yes"
        Else
            BoardInstalled = "No"
        End If
    End Function

    ''' <summary>
    ''' The cases are numbers while unitMode is a String, so each comparison converts between them
    ''' and "2" matches Case 2. Unmatched codes return the empty string set at the start.
    ''' </summary>
    Private Function VolUnitConverter(ByVal unitMode As String) As String

        Dim unitString As String = ""

        Select Case unitMode
            Case 0
                unitString = "CFM"
            Case 1
                unitString = "CMS"
            Case 2
                unitString = "CMM"
            Case 3
                unitString = "CMH"
            Case 4
                unitString = "LPS"
            Case 5
                unitString = "LPM"
        End Select

        Return unitString

    End Function

    ''' <summary>
    ''' Only "0", "1" and "2" have a label; any other mode, including an empty one, gives an empty
    ''' string.
    ''' </summary>
    Private Function AoSignalSource(ByVal aoCfgMode As String) As String
        Select Case aoCfgMode
            Case "0"
                Return "Manual Output"
            Case "1"
                Return "Valve Airflow"
            Case "2"
                Return "AccuNet Airflow"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Known range codes become readable labels. Any other code falls through and is returned
    ''' unchanged, so the label is blank only when the code itself is empty.
    ''' </summary>
    Private Function AoSignalType(ByVal aoCfgUnits As String) As String
        Select Case aoCfgUnits
            Case "I0to20"
                Return "0-20mA"
            Case "I4to20"
                Return "4-20mA"
            Case "V0to5"
                Return "0-5VDC"
            Case "V1to5"
                Return "1-5VDC"
            Case "V0to10"
                Return "0-10VDC"
            Case "V2to10"
                Return "2-10VDC"
        End Select
        Return aoCfgUnits
    End Function

#Region "PrintRoutines"

    Private Sub CurrentTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentTabToolStripMenuItem.Click
        ' PrintAllTabs is the shared flag that PrintTab reads to choose between one capture and
        ' one capture per tab.
        PrintAllTabs = False
        PrintTab()
    End Sub

    Private Sub AllTabsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AllTabsToolStripMenuItem.Click
        PrintAllTabs = True
        PrintTab()
    End Sub

    Private Sub PrintTab()

        ' The stamp and FormPrinted are set before the dialog, so they stay set even if the user
        ' cancels; the stamp then stays visible until the form closes.
        lblDateTimeStamp.Text = "Printed: " & Now()
        lblDateTimeStamp.Visible = True
        FormPrinted = True

        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The menu is hidden while capturing so it does not appear on paper, and it is shown
            ' again once printing ends.
            MenuStrip.Visible = False

            ' Top, right and left margins are zeroed on the settings handed to PrintForm1; the
            ' bottom margin keeps its default.
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            If PrintAllTabs = False Then
                ' ClientAreaOnly captures the form's client area as it is drawn at this moment,
                ' which is why the stamp and the hidden menu are set beforehand.
                PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            Else
                'print all tabs in the tab control not just the one tab in view
                For Each page As TabPage In tcTransmitterParameters.TabPages
                    ' Each page is selected and DoEvents lets it paint before its capture; without
                    ' that, the capture could show the previously drawn page. Every tab becomes
                    ' its own print call, and the last tab stays selected afterwards.
                    tcTransmitterParameters.SelectedTab = page
                    Application.DoEvents()
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                Next
            End If

            MenuStrip.Visible = True
        End If

    End Sub

#End Region

End Class
