' Handles the buttons that assign this device one of the AccuNet slot IDs 13 through 20, plus the
' button that makes it the network totalizer. Each slot handler runs the same gate: it refuses if
' TestForConfiguration returns more than 1 or if AccuNetId is anything but 127, then asks for
' confirmation and requires ESNPresent to be False. On success it fills that slot's ESN and tag
' boxes, sends an "add" entry through sendAccunetDeviceConfigutation, writes the ID, commits to
' flash, saves through frmMain and closes the form. Arguments travel through the shared v1 to v4
' variables, so each must be set just before the write call that reads it, with WaitTicker pauses
' between device writes.
Imports System.Math
Imports System.IO
Imports System.IO.Ports

Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Assigns slot 13. The handlers for 14 to 20 below repeat this body with only the slot number
    ''' and its controls changed, so any change to the sequence has to be made in all eight.
    ''' </summary>
    Private Sub btnAccunetId13Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId13Config.Click


        ' TestForConfiguration is called a second time to build the message, so the ID shown comes
        ' from that second call, not from the value tested here.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            ' Reached only when the configuration test passed but AccuNetId is not 127; 127 is the
            ' only value this check accepts as unassigned, so an ID of 5, for example, stops here
            ' until the device is reset.
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 13?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            ' Only a reply of 3 proceeds; any other answer returns without a message and leaves
            ' the device and the form unchanged.
            If Ans = 3 Then
                ' When ESNPresent is True nothing is written and the user is told the device is
                ' already in the configuration file.
                If ESNPresent = False Then
                    txtAccunetDevice13Esn.Text = ElecSerialNumber
                    txtAccunetDevice13Tag.Text = DevTagString
                    ' Must come before the v1 assignment below, because it sets v1 to "add" for
                    ' its own write; reversing the two would send "add" as the ID.
                    sendAccunetDeviceConfigutation(13)
                    ' sender is typed Object, so this is a late-bound call that hides the button
                    ' just used.
                    sender.visible = False
                    v1 = txtAccunetId13.Text
                    WriteAimAccunetId()
                    ' Pause between device writes so the ID write and the flash commit that
                    ' follows are sent as separate steps.
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    ' BypassMsgBoxPrompt is raised only around SaveToFlash and lowered straight
                    ' after, so prompts elsewhere still appear.
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    ' Only one increment was made, so the bar is jumped to its Maximum; with 20
                    ' devices it would otherwise sit at 1 of 20.
                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 13", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 14 version of the sequence above.
    ''' </summary>
    Private Sub btnAccunetId14Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId14Config.Click


        If TestForConfiguration() > 1 Then
            ' In this branch the value shown is above 1, the ID the device already holds.
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 14?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            ' 3 is the reply this code treats as confirming the YESNO prompt.
            If Ans = 3 Then
                If ESNPresent = False Then
                    txtAccunetDevice14Esn.Text = ElecSerialNumber
                    txtAccunetDevice14Tag.Text = DevTagString
                    ' Passing 14 makes v2 the string "14" in the add entry.
                    sendAccunetDeviceConfigutation(14)
                    sender.visible = False
                    ' The ID written comes from the text of txtAccunetId14, not from the constant
                    ' 14, so the box's content decides what goes into v1 for WriteAimAccunetId.
                    v1 = txtAccunetId14.Text
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    ' SaveToFlash runs with message prompts suppressed; the flag is restored on
                    ' the next line.
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 14", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 15 version of the same sequence.
    ''' </summary>
    Private Sub btnAccunetId15Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId15Config.Click


        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 15?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            ' Answering No skips both the ESN check and every write.
            If Ans = 3 Then
                If ESNPresent = False Then
                    ' The slot's boxes receive this device's serial number and tag before the add
                    ' entry is sent.
                    txtAccunetDevice15Esn.Text = ElecSerialNumber
                    txtAccunetDevice15Tag.Text = DevTagString
                    sendAccunetDeviceConfigutation(15)
                    ' Hiding the button prevents a second click for slot 15 while the rest of the
                    ' sequence runs.
                    sender.visible = False
                    v1 = txtAccunetId15.Text
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    ' Pause after the flash commit before SaveToFlash.
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 15", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 16 version of the same sequence.
    ''' </summary>
    Private Sub btnAccunetId16Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId16Config.Click


        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 16?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            If Ans = 3 Then
                ' ESNPresent is read as already set; this handler does not refresh it before
                ' testing.
                If ESNPresent = False Then
                    txtAccunetDevice16Esn.Text = ElecSerialNumber
                    txtAccunetDevice16Tag.Text = DevTagString
                    ' Starts the progress bar at 0 and makes one add write for slot 16.
                    sendAccunetDeviceConfigutation(16)
                    sender.visible = False
                    v1 = txtAccunetId16.Text
                    ' Reads v1, which was set on the previous line from txtAccunetId16.
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 16", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 17 version of the same sequence.
    ''' </summary>
    Private Sub btnAccunetId17Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId17Config.Click


        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 17?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            If Ans = 3 Then
                If ESNPresent = False Then
                    txtAccunetDevice17Esn.Text = ElecSerialNumber
                    txtAccunetDevice17Tag.Text = DevTagString
                    ' The default value box becomes read-only inside this call, so the value sent
                    ' here stays fixed for later slots.
                    sendAccunetDeviceConfigutation(17)
                    sender.visible = False
                    v1 = txtAccunetId17.Text
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 17", PublicMessageOptions.INFORMATION, "Device Configured")
                    ' Closing follows the confirmation message, so the user sees success before
                    ' the form goes away.
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 18 version of the same sequence.
    ''' </summary>
    Private Sub btnAccunetId18Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId18Config.Click


        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 18?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            If Ans = 3 Then
                If ESNPresent = False Then
                    txtAccunetDevice18Esn.Text = ElecSerialNumber
                    txtAccunetDevice18Tag.Text = DevTagString
                    sendAccunetDeviceConfigutation(18)
                    sender.visible = False
                    v1 = txtAccunetId18.Text
                    ' The ID write follows the add entry, so the device receives its slot entry
                    ' before its own ID.
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 18", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 19 version of the same sequence.
    ''' </summary>
    Private Sub btnAccunetId19Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId19Config.Click


        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 19?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            If Ans = 3 Then
                If ESNPresent = False Then
                    txtAccunetDevice19Esn.Text = ElecSerialNumber
                    txtAccunetDevice19Tag.Text = DevTagString
                    sendAccunetDeviceConfigutation(19)
                    sender.visible = False
                    v1 = txtAccunetId19.Text
                    ' WriteAimAccunetId takes its argument from v1 rather than a parameter, so the
                    ' assignment above must stay directly before it.
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    BypassMsgBoxPrompt = True
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 19", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Slot 20 version, the last of the eight.
    ''' </summary>
    Private Sub btnAccunetId20Config_Click(sender As Object, e As EventArgs) Handles btnAccunetId20Config.Click


        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
        ElseIf AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
        Else
            Dim Message As String
            Dim Ans As Object
            Message = "Configure This Device As AccuNet Device ID = 20?"
            Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure Device")
            If Ans = 3 Then
                If ESNPresent = False Then
                    txtAccunetDevice20Esn.Text = ElecSerialNumber
                    txtAccunetDevice20Tag.Text = DevTagString
                    sendAccunetDeviceConfigutation(20)
                    sender.visible = False
                    v1 = txtAccunetId20.Text
                    WriteAimAccunetId()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------
                    AimFlshWrite()
                    WaitTicker(10)
                    '-------------------------------------------------------------------------------------

                    BypassMsgBoxPrompt = True
                    ' Same prompt-suppressed save as in the other slots.
                    frmMain.SaveToFlash()
                    BypassMsgBoxPrompt = False

                    pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                    openMessageForm("Device Configured as Accunet Device ID 20", PublicMessageOptions.INFORMATION, "Device Configured")
                    Me.Close()
                Else
                    openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sends one "add" entry pairing the given slot number with the default value box text and
    ''' starts the progress display; each slot handler calls it before writing the ID. The parameter
    ''' has no type, so it is an Object and ToString below is late-bound.
    ''' </summary>
    Public Sub sendAccunetDeviceConfigutation(ByRef DeviceAddressNumber)

        Me.Cursor = Cursors.WaitCursor

        ' Value is reset first so each run starts from an empty bar, even if a previous run left
        ' it full.
        pbConfigureNetwork.Value = 0
        pbConfigureNetwork.Visible = True
        lblSendConfiguration.Visible = True
        ' The range is the device count, but this method advances it by only one step per call.
        pbConfigureNetwork.Maximum = TotalNumberOfAccunetDevices
        ' Arguments for WriteAimTotalizer: for slot 13 they are "add", "13" and the current
        ' default value text.
        v1 = "add"
        v2 = DeviceAddressNumber.ToString
        v3 = txtAccunetDefaultValue1.Text
        WriteAimTotalizer()
        WaitTicker(10)
        ' One step for the single entry sent, with a pause on each side of it.
        pbConfigureNetwork.Increment(1)
        WaitTicker(10)
        ' Locks the default value after its first use so later entries cannot send a different
        ' one.
        txtAccunetDefaultValue1.ReadOnly = True


    End Sub


    ''' <summary>
    ''' Makes this device the network totalizer: sends the network configuration, records its own ID
    ''' as the totalizer ID, writes output configuration, commits to flash and rescales the main
    ''' form's airflow gauge.
    ''' </summary>
    Private Sub btnConfigureDeviceAsTotalizer_Click(sender As Object, e As EventArgs) Handles btnConfigureDeviceAsTotalizer.Click

        Dim Message As Object
        Dim Ans As Object
        Message = "Are you sure you want to Configure this device as the AccuNet Network Totalizer"
        Ans = openMessageForm(Message, PublicMessageOptions.YESNO, "Configure As Totalizer")
        ' Only a reply of 3 configures; every other reply shows the not-configured message.
        If Ans = 3 Then
            sendAccunetConfigurationToDevice()

            ' Followed by a pause before AccuNetId is read into AccuNetTotalizerId.
            AimAccunetId()
            WaitTicker(10)

            ' Val reads leading digits, so an AccuNetId that does not start with a number gives a
            ' totalizer ID of 0.
            AccuNetTotalizerId = Val(AccuNetId)


            ' Arguments for Write_aoCfg: output 1 takes AoCfg1Units and output 2 takes
            ' AoCfg1UserSetting.
            v1 = "1"
            v2 = AoCfg1Units
            v3 = "2"
            v4 = AoCfg1UserSetting
            Write_aoCfg()
            WaitTicker(10)

            '-------------------------------------------------------------------------------------
            AimFlshWrite()
            ' Pause after the flash commit before the result message.
            WaitTicker(10)
            '-------------------------------------------------------------------------------------

            openMessageForm("The Device HAS BEEN Configured", PublicMessageOptions.OKONLY, "")

            ' A full-scale output of 1 or less, including text that Val reads as 0, counts as
            ' unset, and the gauge falls back to 9999 CFM converted to display units.
            If Val(aoScale1FullScaleOutput) > 1 Then
                ' The "###0" format rounds the converted value to a whole number with no
                ' separators, so 2500.6 becomes "2501", and that string becomes the gauge's upper
                ' bound.
                frmMain.gaugeOutputAccuNetAirflow.Range = New NationalInstruments.UI.Range(0, Format(Val(ConvertCfmToUiUnits(Val(aoScale1FullScaleOutput))), "###0"))
            Else
                frmMain.gaugeOutputAccuNetAirflow.Range = New NationalInstruments.UI.Range(0, ConvertCfmToUiUnits(9999))
            End If

            ' The form's FormClosed handler is run directly with Nothing as its event arguments
            ' before Close is called.
            frmTotalizerConfiguration_FormClosed(sender, Nothing)
            Me.Close()
        Else
            ' Shown for any reply other than 3; nothing is sent to the device.
            openMessageForm("The Device WAS NOT Configured", PublicMessageOptions.OKONLY, "")
        End If

    End Sub

End Class
