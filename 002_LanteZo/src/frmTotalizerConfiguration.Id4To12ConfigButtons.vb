' Handles the configure buttons for AccuNet device IDs 4 through 12. There is one Click handler
' per ID, and all of them run the same sequence, differing only in the ID number, the text boxes
' they fill and the button they hide. Each handler stops if TestForConfiguration returns more than
' 1 or if AccuNetId is not 127. Otherwise it asks for confirmation and, when ESNPresent is False,
' copies ElecSerialNumber and DevTagString into that slot's ESN and tag boxes. It then sends the
' slot's configuration, writes the ID through v1 and WriteAimAccunetId, commits with AimFlshWrite,
' saves with the prompt bypassed and closes the form. The handlers pass values through class-level
' state rather than arguments, so the order of these steps matters.
Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form

#Region "Accunet Device Configuration"

    'accunet address 4 configure button
    Private Sub btnAccunetId4Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId4Config.Click

        ' TestForConfiguration runs twice on the refusal path, once here and once to build the
        ' message. A result of 1 or less lets the handler continue, while 2 or more stops it and
        ' reports that number as the existing ID.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        ' Only an AccuNetId of exactly 127 lets configuration go ahead. Any other value, including
        ' 4 through 12, stops the handler with the reset instruction, and nothing is sent or
        ' written.
        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 4?"
        ' The prompt's return value is compared with 3. Any other return value ends the handler
        ' silently, with the boxes untouched and nothing sent or saved.
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            ' ESNPresent gates every write. When it is True, only an information message is shown,
            ' and both the form and the button stay as they were.
            If ESNPresent = False Then
                ' The slot 4 boxes are filled before the configuration is sent, so they already
                ' hold this device's ESN and tag when sendAccunetDeviceConfigutation(4) is called.
                txtAccunetDevice4Esn.Text = ElecSerialNumber
                txtAccunetDevice4Tag.Text = DevTagString

                ' The argument is the slot number and must agree with the boxes filled above and
                ' the ID box read below. A handler copied for another ID has to change all three
                ' together.
                sendAccunetDeviceConfigutation(4)
                'disable setting accunet ID's
                sender.visible = False

                ' v1 is set from the slot's ID box immediately before WriteAimAccunetId, which
                ' takes no arguments, so this assignment must stay ahead of that call. The box
                ' text is not checked here.
                v1 = txtAccunetId4.Text
                WriteAimAccunetId()
                ' Each device write is followed by WaitTicker(10) before the next step starts.
                ' This keeps the ID write, the flash write and the save in strict sequence.
                WaitTicker(10)

                ' AimFlshWrite runs only after the ID write and its pause have completed.
                AimFlshWrite()
                WaitTicker(10)

                ' BypassMsgBoxPrompt is True only for the duration of frmMain.SaveToFlash. With no
                ' Try/Finally, an exception from the save would leave the handler with the flag
                ' still True.
                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                ' Setting Value to Maximum fills the bar in one step, just before the closing
                ' message.
                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 4", PublicMessageOptions.INFORMATION, "Device Configured")
                ' The form closes only on this success path. Every refusal, a non-3 answer and the
                ' ESNPresent case all leave it open.
                Me.Close()

            Else
                ' In this branch nothing is sent or written, and the clicked button stays visible.
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 5 configure button
    Private Sub btnAccunetId5Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId5Config.Click

        ' The gates, prompt and write sequence are the same as in the ID 4 handler, with 5 as the
        ' slot number throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 5?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice5Esn.Text = ElecSerialNumber
                txtAccunetDevice5Tag.Text = DevTagString

                sendAccunetDeviceConfigutation(5)
                'disable setting accunet ID's
                sender.visible = False

                ' The slot 5 ID box supplies v1, which must be set before WriteAimAccunetId.
                v1 = txtAccunetId5.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 5", PublicMessageOptions.INFORMATION, "Device Configured")
                ' The form closes only after the success message is dismissed.
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 6 configure button
    Private Sub btnAccunetId6Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId6Config.Click

        ' The same checks as the other handlers apply, with slot 6 used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 6?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice6Esn.Text = ElecSerialNumber
                txtAccunetDevice6Tag.Text = DevTagString

                ' The number 6 passed here must match the slot 6 ESN and tag boxes filled just
                ' above.
                sendAccunetDeviceConfigutation(6)
                'disable setting accunet ID's
                sender.visible = False

                v1 = txtAccunetId6.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                ' The progress bar is filled only on the success path.
                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 6", PublicMessageOptions.INFORMATION, "Device Configured")
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 7 configure button
    Private Sub btnAccunetId7Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId7Config.Click

        ' The same checks as the other handlers apply, with slot 7 used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 7?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice7Esn.Text = ElecSerialNumber
                txtAccunetDevice7Tag.Text = DevTagString

                ' The number 7 passed here must agree with the slot 7 boxes above and the slot 7
                ' ID box below.
                sendAccunetDeviceConfigutation(7)
                'disable setting accunet ID's
                sender.visible = False

                v1 = txtAccunetId7.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                WaitTicker(10)

                ' The flag is raised only around the save and is lowered right after it.
                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 7", PublicMessageOptions.INFORMATION, "Device Configured")
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 8 configure button
    Private Sub btnAccunetId8Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId8Config.Click

        ' The same checks as the other handlers apply, with slot 8 used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 8?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice8Esn.Text = ElecSerialNumber
                txtAccunetDevice8Tag.Text = DevTagString

                ' The number 8 passed here must agree with the slot 8 boxes above and the slot 8
                ' ID box below.
                sendAccunetDeviceConfigutation(8)
                'disable setting accunet ID's
                sender.visible = False

                v1 = txtAccunetId8.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                ' The pause follows the flash write, so the save starts only after it.
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 8", PublicMessageOptions.INFORMATION, "Device Configured")
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 9 configure button
    Private Sub btnAccunetId9Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId9Config.Click

        ' The same checks as the other handlers apply, with slot 9 used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 9?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice9Esn.Text = ElecSerialNumber
                txtAccunetDevice9Tag.Text = DevTagString

                sendAccunetDeviceConfigutation(9)
                'disable setting accunet ID's
                sender.visible = False

                v1 = txtAccunetId9.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                ' Unlike the other handlers, this one calls saveToFlash without the frmMain
                ' qualifier, so the name is resolved from this class's scope. The bypass flag is
                ' still raised around the call.
                saveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 9", PublicMessageOptions.INFORMATION, "Device Configured")
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 10 configure button
    Private Sub btnAccunetId10Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId10Config.Click

        ' The same checks as the other handlers apply, with slot 10 used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 10?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice10Esn.Text = ElecSerialNumber
                txtAccunetDevice10Tag.Text = DevTagString

                ' The number 10 passed here must agree with the slot 10 boxes above and the slot
                ' 10 ID box below.
                sendAccunetDeviceConfigutation(10)
                'disable setting accunet ID's
                sender.visible = False

                v1 = txtAccunetId10.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                ' The closing message names ID 10 to match the slot that was written.
                openMessageForm("Device Configured as Accunet Device ID 10", PublicMessageOptions.INFORMATION, "Device Configured")
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If

    End Sub

    'accunet address 11 configure button
    Private Sub btnAccunetId11Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId11Config.Click

        ' The same checks as the other handlers apply, with slot 11 used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 11?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice11Esn.Text = ElecSerialNumber
                txtAccunetDevice11Tag.Text = DevTagString

                ' The number 11 passed here must agree with the slot 11 boxes above and the slot
                ' 11 ID box below.
                sendAccunetDeviceConfigutation(11)
                'disable setting accunet ID's
                sender.visible = False

                v1 = txtAccunetId11.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                ' The pause follows the flash write, keeping it ahead of the save.
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 11", PublicMessageOptions.INFORMATION, "Device Configured")
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

    'accunet address 12 configure button
    Private Sub btnAccunetId12Config_Click(sender As System.Object, e As System.EventArgs) Handles btnAccunetId12Config.Click

        ' The same checks as the other handlers apply, with slot 12, the highest slot in this
        ' group, used throughout.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString, PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        If AccuNetId <> 127 Then
            openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbCrLf & vbCrLf & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
            Return
        End If

        'store EDNs in tags
        Dim mMsgText As String = "Configure This Device As AccuNet Device ID = 12?"
        Dim Response = openMessageForm(mMsgText, PublicMessageOptions.YESNO, "Configure Device")
        If Response = 3 Then
            If ESNPresent = False Then
                txtAccunetDevice12Esn.Text = ElecSerialNumber
                txtAccunetDevice12Tag.Text = DevTagString

                sendAccunetDeviceConfigutation(12)
                'disable setting accunet ID's
                sender.visible = False

                ' The slot 12 ID box supplies v1, which must be set before WriteAimAccunetId.
                v1 = txtAccunetId12.Text
                WriteAimAccunetId()
                WaitTicker(10)

                AimFlshWrite()
                WaitTicker(10)

                BypassMsgBoxPrompt = True
                frmMain.SaveToFlash()
                BypassMsgBoxPrompt = False

                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 12", PublicMessageOptions.INFORMATION, "Device Configured")
                ' As in every handler here, the form closes only after a completed configuration.
                Me.Close()

            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
            End If

        End If
    End Sub

#End Region

End Class
