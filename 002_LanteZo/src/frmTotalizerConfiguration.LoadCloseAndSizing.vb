' Saves, loads and sizes the totalizer configuration form, which assigns field devices to AccuNet
' network IDs 1 through 20. On load the form reads the connected device's current AccuNet ID,
' highlights that ID's panel and fills the rows from either a new or an existing network
' configuration file. On close it writes the rows back to AccuNetNetworkFileName. Each per-ID
' Config button runs the same sequence: refuse a device that already has an ID, confirm with the
' user, put the device's serial number and tag into that row, send the row, write and flash the
' new ID to the device, save, and close the form. Because closing is what writes the file, a
' successful configuration is persisted by the Me.Close call at the end of its handler.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form

#Region "Form Closing"

    ''' <summary>
    ''' Runs on every close, including the Me.Close at the end of a successful Config click, so the
    ''' file always reflects the rows as they stand when the form goes away.
    ''' </summary>
    Private Sub frmTotalizerConfiguration_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' OpenMode.Output creates or truncates the file, so the whole network configuration is
        ' rewritten from the form each time rather than appended to.
        FileOpen(1, AccuNetNetworkFileName, OpenMode.Output)

        ' The first line of the file holds the totalizer ID; the device rows follow in ID order.
        PrintLine(1, AccuNetTotalizerId)

        ' Only the first TotalNumberOfAccunetDevices rows are written, and the checks stop at 20,
        ' so rows past the device count are dropped from the file. A count of 0 leaves only the
        ' totalizer ID line.
        If 1 <= TotalNumberOfAccunetDevices Then
            ' Each row is "Visible,ID,DefaultValue,ESN,Tag", with the Boolean concatenated as True
            ' or False. For example, a row 2 whose button is still shown, with default 5, ESN A1
            ' and tag T, gives "True,2,5,A1,T". A button hidden after configuring its row is
            ' written as False.
            PrintLine(1, btnAccunetId1Config.Visible & ",1," & txtAccunetDefaultValue1.Text & "," & txtAccunetDevice1Esn.Text & "," & txtAccunetDevice1Tag.Text)
        End If

        If 2 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId2Config.Visible & ",2," & txtAccunetDefaultValue2.Text & "," & txtAccunetDevice2Esn.Text & "," & txtAccunetDevice2Tag.Text)
        End If

        If 3 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId3Config.Visible & ",3," & txtAccunetDefaultValue3.Text & "," & txtAccunetDevice3Esn.Text & "," & txtAccunetDevice3Tag.Text)
        End If

        If 4 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId4Config.Visible & ",4," & txtAccunetDefaultValue4.Text & "," & txtAccunetDevice4Esn.Text & "," & txtAccunetDevice4Tag.Text)
        End If

        If 5 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId5Config.Visible & ",5," & txtAccunetDefaultValue5.Text & "," & txtAccunetDevice5Esn.Text & "," & txtAccunetDevice5Tag.Text)
        End If

        If 6 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId6Config.Visible & ",6," & txtAccunetDefaultValue6.Text & "," & txtAccunetDevice6Esn.Text & "," & txtAccunetDevice6Tag.Text)
        End If

        If 7 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId7Config.Visible & ",7," & txtAccunetDefaultValue7.Text & "," & txtAccunetDevice7Esn.Text & "," & txtAccunetDevice7Tag.Text)
        End If

        If 8 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId8Config.Visible & ",8," & txtAccunetDefaultValue8.Text & "," & txtAccunetDevice8Esn.Text & "," & txtAccunetDevice8Tag.Text)
        End If

        If 9 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId9Config.Visible & ",9," & txtAccunetDefaultValue9.Text & "," & txtAccunetDevice9Esn.Text & "," & txtAccunetDevice9Tag.Text)
        End If

        If 10 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId10Config.Visible & ",10," & txtAccunetDefaultValue10.Text & "," & txtAccunetDevice10Esn.Text & "," & txtAccunetDevice10Tag.Text)
        End If

        If 11 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId11Config.Visible & ",11," & txtAccunetDefaultValue11.Text & "," & txtAccunetDevice11Esn.Text & "," & txtAccunetDevice11Tag.Text)
        End If

        If 12 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId12Config.Visible & ",12," & txtAccunetDefaultValue12.Text & "," & txtAccunetDevice12Esn.Text & "," & txtAccunetDevice12Tag.Text)
        End If

        If 13 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId13Config.Visible & ",13," & txtAccunetDefaultValue13.Text & "," & txtAccunetDevice13Esn.Text & "," & txtAccunetDevice13Tag.Text)
        End If

        If 14 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId14Config.Visible & ",14," & txtAccunetDefaultValue14.Text & "," & txtAccunetDevice14Esn.Text & "," & txtAccunetDevice14Tag.Text)
        End If

        If 15 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId15Config.Visible & ",15," & txtAccunetDefaultValue15.Text & "," & txtAccunetDevice15Esn.Text & "," & txtAccunetDevice15Tag.Text)
        End If

        If 16 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId16Config.Visible & ",16," & txtAccunetDefaultValue16.Text & "," & txtAccunetDevice16Esn.Text & "," & txtAccunetDevice16Tag.Text)
        End If

        If 17 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId17Config.Visible & ",17," & txtAccunetDefaultValue17.Text & "," & txtAccunetDevice17Esn.Text & "," & txtAccunetDevice17Tag.Text)
        End If

        If 18 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId18Config.Visible & ",18," & txtAccunetDefaultValue18.Text & "," & txtAccunetDevice18Esn.Text & "," & txtAccunetDevice18Tag.Text)
        End If

        If 19 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId19Config.Visible & ",19," & txtAccunetDefaultValue19.Text & "," & txtAccunetDevice19Esn.Text & "," & txtAccunetDevice19Tag.Text)
        End If

        If 20 <= TotalNumberOfAccunetDevices Then
            PrintLine(1, btnAccunetId20Config.Visible & ",20," & txtAccunetDefaultValue20.Text & "," & txtAccunetDevice20Esn.Text & "," & txtAccunetDevice20Tag.Text)
        End If

        ' File number 1 is the network file opened above; file number 2 is not opened in this
        ' handler.
        FileClose(1)
        FileClose(2)

    End Sub

#End Region

#Region "OnLoad"

    ''' <summary>
    ''' The order matters: the device's current ID must be read before it is shown and highlighted,
    ''' and the rows are filled last.
    ''' </summary>
    Private Sub frmTotalizerConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Places the form using GetRelativePosition before anything else is shown.
        Location = GetRelativePosition()

        ' AccuNetId is filled by this read and is used below for the label, the panel highlight
        ' and, later, the Config handlers' check for 127.
        AimAccunetId() 'gets the Accunet ID from the field flashed device
        WaitTicker(10)
        lblSendConfiguration.Visible = False

        ' Shows the ID read from the device exactly as stored.
        lblAccuNetId.Text = AccuNetId

        ' Val turns the ID into a number, so 0, a non-numeric value or anything above 20
        ' (including 127) matches no case and leaves every panel uncoloured. An ID of 7 turns only
        ' pnlDeviceId7 green.
        Select Case Val(AccuNetId)
            Case 1
                pnlDeviceId1.BackColor = Color.Green
            Case 2
                pnlDeviceId2.BackColor = Color.Green
            Case 3
                pnlDeviceId3.BackColor = Color.Green
            Case 4
                pnlDeviceId4.BackColor = Color.Green
            Case 5
                pnlDeviceId5.BackColor = Color.Green
            Case 6
                pnlDeviceId6.BackColor = Color.Green
            Case 7
                pnlDeviceId7.BackColor = Color.Green
            Case 8
                pnlDeviceId8.BackColor = Color.Green
            Case 9
                pnlDeviceId9.BackColor = Color.Green
            Case 10
                pnlDeviceId10.BackColor = Color.Green
            Case 11
                pnlDeviceId11.BackColor = Color.Green
            Case 12
                pnlDeviceId12.BackColor = Color.Green
            Case 13
                pnlDeviceId13.BackColor = Color.Green
            Case 14
                pnlDeviceId14.BackColor = Color.Green
            Case 15
                pnlDeviceId15.BackColor = Color.Green
            Case 16
                pnlDeviceId16.BackColor = Color.Green
            Case 17
                pnlDeviceId17.BackColor = Color.Green
            Case 18
                pnlDeviceId18.BackColor = Color.Green
            Case 19
                pnlDeviceId19.BackColor = Color.Green
            Case 20
                pnlDeviceId20.BackColor = Color.Green
        End Select

        ' The progress bar starts hidden and empty; a successful Config click later sets it to its
        ' maximum.
        pbConfigureNetwork.Visible = False
        pbConfigureNetwork.Value = 0
        ' The flag picks the source of the rows: a freshly generated configuration, or the file
        ' this form saved on an earlier close.
        If GenerateNewAccunetConfigurationFile = True Then

            LoadNewAccuNetNetworkConfigurationFile()
        Else
            LoadExsitingAccuNetNetworkConfigurationFile()
        End If


    End Sub

#End Region

    ''' <summary>
    ''' Sets the form's height so that it ends just below the Config button of the last device row.
    ''' A count of 0 or above 20 leaves the height unchanged.
    ''' </summary>
    Public Sub SetFormSize()

        Dim FormControlBox As New Rectangle
        Dim FormControlBoxSize As Integer
        Dim PanelToTopOfForm As Integer
        ' The client area in screen coordinates, minus the form's own top, gives the height of the
        ' title bar plus the top border.
        FormControlBox = Me.RectangleToScreen(Me.ClientRectangle)
        FormControlBoxSize = FormControlBox.Top - Me.Top

        ' The fixed part of the height: one button's height, the Y offset of the buttons'
        ' container, the title bar and border, plus a 13-pixel margin. For example, a 23-pixel
        ' button in a container at Y 40 under a 31-pixel title bar gives 23+40+31+13 = 107. If
        ' button 3 sits at Y 60, three devices give a form height of 167.
        PanelToTopOfForm = btnAccunetId1Config.Height + btnAccunetId1Config.Parent.Location.Y + FormControlBoxSize + 13

        Select Case TotalNumberOfAccunetDevices
            Case 0
                'do nothing
            Case 1
                ' Adds the Y of the last shown row's button within its container, so each extra
                ' device grows the form by that row's spacing.
                Me.Height = btnAccunetId1Config.Location.Y + PanelToTopOfForm
            Case 2
                Me.Height = btnAccunetId2Config.Location.Y + PanelToTopOfForm
            Case 3
                Me.Height = btnAccunetId3Config.Location.Y + PanelToTopOfForm
            Case 4
                Me.Height = btnAccunetId4Config.Location.Y + PanelToTopOfForm
            Case 5
                Me.Height = btnAccunetId5Config.Location.Y + PanelToTopOfForm
            Case 6
                Me.Height = btnAccunetId6Config.Location.Y + PanelToTopOfForm
            Case 7
                Me.Height = btnAccunetId7Config.Location.Y + PanelToTopOfForm
            Case 8
                Me.Height = btnAccunetId8Config.Location.Y + PanelToTopOfForm
            Case 9
                Me.Height = btnAccunetId9Config.Location.Y + PanelToTopOfForm
            Case 10
                Me.Height = btnAccunetId10Config.Location.Y + PanelToTopOfForm
            Case 11
                Me.Height = btnAccunetId11Config.Location.Y + PanelToTopOfForm
            Case 12
                Me.Height = btnAccunetId12Config.Location.Y + PanelToTopOfForm
            Case 13
                Me.Height = btnAccunetId13Config.Location.Y + PanelToTopOfForm
            Case 14
                Me.Height = btnAccunetId14Config.Location.Y + PanelToTopOfForm
            Case 15
                Me.Height = btnAccunetId15Config.Location.Y + PanelToTopOfForm
            Case 16
                Me.Height = btnAccunetId16Config.Location.Y + PanelToTopOfForm
            Case 17
                Me.Height = btnAccunetId17Config.Location.Y + PanelToTopOfForm
            Case 18
                Me.Height = btnAccunetId18Config.Location.Y + PanelToTopOfForm
            Case 19
                Me.Height = btnAccunetId19Config.Location.Y + PanelToTopOfForm
            Case 20
                Me.Height = btnAccunetId20Config.Location.Y + PanelToTopOfForm
        End Select
    End Sub

#Region "Configurations"

    'THIS SECTION IS CONTROLLING ALL THE ROWS ASSOCIATED WITH CONFIGUTION A DEVICE TO THE ACCUNET NETWORK

    Private Sub btnAccunetId1Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccunetId1Config.Click

        ' Refuses the click when TestForConfiguration returns more than 1, and reports that value
        ' as the existing ID. TestForConfiguration is called a second time to build the message.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString(), PublicMessageOptions.EXCLAMATION, "")
        Else

            ' A second guard: any AccuNetId other than 127 is refused, and the user is told to
            ' reset the device's AccuNet configuration first.
            If AccuNetId <> 127 Then
                openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbNewLine & vbNewLine & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
                Exit Sub
            End If

            Dim msgboxstr As String
            msgboxstr = "Configure This Device As AccuNet Device ID = 1?"

            ' Only a result of 3 from the YESNO message form goes on to configure; every other
            ' result returns with nothing changed.
            Select Case openMessageForm(msgboxstr, PublicMessageOptions.YESNO, "Configure Device")
                Case 3
                    'configure device on network
                Case Else
                    'do nothing
                    Return
            End Select

            ' ESNPresent decides between adding this device to row 1 and refusing it as already
            ' listed in the file.
            If ESNPresent = False Then
                'configured the new device
                txtAccunetDevice1Esn.Text = ElecSerialNumber
                ' Fills row 1 with the connected device's serial number and tag before anything is
                ' sent, so sendAccunetDeviceConfigutation and the later file write both see the
                ' new values.
                txtAccunetDevice1Tag.Text = DevTagString
                ' The argument is the row and ID number; each handler passes its own.
                sendAccunetDeviceConfigutation(1) 'writes the new device to the AimNetController
                ' Hides the clicked button, so this row cannot be configured again. On close this
                ' row is then saved with False as its first field.
                sender.visible = False
                ' v1 carries the new ID text to WriteAimAccunetId; it must be set before that
                ' call.
                v1 = txtAccunetId1.Text
                WriteAimAccunetId() 'Set target to new AccuNet ID
                WaitTicker(10)
                ' The ID is written first and then flashed, with a pause after each step, so the
                ' flash stores the ID just set.
                AimFlshWrite() 'Flash the new AccuNetIDId to target device
                WaitTicker(10)
                ' BypassMsgBoxPrompt is raised only around frmMain.SaveToFlash and lowered again
                ' straight after, so later message forms behave normally.
                BypassMsgBoxPrompt = True 'suppress messagebox time stamp event

                'Write configuration to target device 

                frmMain.SaveToFlash() 'Resave the configuration       

                BypassMsgBoxPrompt = False 'un-suppress messagebox time stamp event
                ' Fills the progress bar to show that the sequence has finished before the
                ' confirmation appears.
                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 1", PublicMessageOptions.INFORMATION, "Device Configured")
                ' Closing here raises FormClosed, which writes row 1 with the new ESN and tag to
                ' the network file.
                Me.Close()
                Exit Sub
            Else
                ' The device is already listed, so row 1 is left unchanged and the form stays
                ' open.
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same sequence as the ID 1 handler, applied to row 2 and its ESN and tag boxes.
    ''' </summary>
    Private Sub btnAccunetId2Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccunetId2Config.Click

        ' As in the other handlers, a result above 1 blocks the click and is reported as the
        ' device's current ID.
        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString(), PublicMessageOptions.EXCLAMATION, "")
        Else

            If AccuNetId <> 127 Then
                openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbNewLine & vbNewLine & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
                Exit Sub
            End If

            Dim msgboxstr As String
            msgboxstr = "Configure This Device As AccuNet Device ID = 2?"

            Select Case openMessageForm(msgboxstr, PublicMessageOptions.YESNO, "Configure Device")
                Case 3
                    'configure device on network
                Case Else
                    'do nothing
                    Return
            End Select


            If ESNPresent = False Then
                'configured the new device
                txtAccunetDevice2Esn.Text = ElecSerialNumber
                txtAccunetDevice2Tag.Text = DevTagString
                ' Sends row 2 only after its ESN and tag boxes hold the new device's values.
                sendAccunetDeviceConfigutation(2) 'writes the new device to the AimNetController
                ' Hides button 2, so row 2 is saved with False on close and cannot be chosen
                ' again.
                sender.visible = False
                v1 = txtAccunetId2.Text
                WriteAimAccunetId() 'Set target to new AccuNet ID
                WaitTicker(10)
                AimFlshWrite() 'Flash the new AccuNetIDId to target device
                WaitTicker(10)
                BypassMsgBoxPrompt = True 'suppress messagebox time stamp event

                'Write configuration to target device 


                frmMain.SaveToFlash() 'Resave the configuration       

                BypassMsgBoxPrompt = False 'un-suppress messagebox time stamp event
                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 2", PublicMessageOptions.INFORMATION, "Device Configured")
                ' Closing saves the updated row 2 through FormClosed.
                Me.Close()
                Exit Sub
            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same sequence as the ID 1 handler, applied to row 3 and its ESN and tag boxes.
    ''' </summary>
    Private Sub btnAccunetId3Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccunetId3Config.Click

        If TestForConfiguration() > 1 Then
            openMessageForm("Device already configured as ID: " & TestForConfiguration().ToString(), PublicMessageOptions.EXCLAMATION, "")
        Else

            If AccuNetId <> 127 Then
                openMessageForm("This Device Has Already Been Assigned An AccuNet ID." & vbNewLine & vbNewLine & "You Must First Reset The Device AccuNet Configuration", PublicMessageOptions.EXCLAMATION, "")
                Exit Sub
            End If

            Dim msgboxstr As String
            msgboxstr = "Configure This Device As AccuNet Device ID = 3?"

            Select Case openMessageForm(msgboxstr, PublicMessageOptions.YESNO, "Configure Device")
                Case 3
                    'configure device on network
                Case Else
                    'do nothing
                    Return
            End Select


            If ESNPresent = False Then
                'configured the new device
                txtAccunetDevice3Esn.Text = ElecSerialNumber
                txtAccunetDevice3Tag.Text = DevTagString
                ' Sends row 3 after its ESN and tag are filled; v1 then takes txtAccunetId3's text
                ' for the ID write and flash.
                sendAccunetDeviceConfigutation(3) 'writes the new device to the AimNetController
                sender.visible = False
                v1 = txtAccunetId3.Text
                WriteAimAccunetId() 'Set target to new AccuNet ID
                WaitTicker(10)
                AimFlshWrite() 'Flash the new AccuNetIDId to target device
                WaitTicker(10)
                BypassMsgBoxPrompt = True 'suppress messagebox time stamp event

                'Write configuration to target device 


                frmMain.SaveToFlash() 'Resave the configuration       

                BypassMsgBoxPrompt = False 'un-suppress messagebox time stamp event
                pbConfigureNetwork.Value = pbConfigureNetwork.Maximum
                openMessageForm("Device Configured as Accunet Device ID 3", PublicMessageOptions.INFORMATION, "Device Configured")
                ' Closing saves the updated row 3 through FormClosed.
                Me.Close()
                Exit Sub
            Else
                openMessageForm("This device is already present in the configuration file. ", PublicMessageOptions.INFORMATION, "")
                Exit Sub
            End If

        End If
    End Sub

#End Region

End Class
