Public Class frmAVC_UnitsSelect

#Region " Screen Control Buttons "
    '--------------------------------------------------------------------------------------
    '   "Update Controller" command button
    '--------------------------------------------------------------------------------------
    Private Sub cmdUpdateController_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        'save the controllerdatarequest and autopoll settings so we can restor them when this sub is done
        Dim TempDisableControllerDataRequests As Boolean = DisableControllerDataRequests
        Dim TempAutopollEnable As Boolean = AutopollEnable
        'disable autopolling and controllerdatarequests becuase these calls will overrun the command buffer and cause the write to fail
        'These settings will be reset at the end of this function
        DisableControllerDataRequests = True
        AutopollEnable = False

        ' Polling and data requests stay off for the whole send, and the values captured above are
        ' put back afterwards, so the dialog leaves the polling state as it found it.
        UpdateController()

        'restor the flag state
        DisableControllerDataRequests = TempDisableControllerDataRequests
        AutopollEnable = TempAutopollEnable
    End Sub
    Private Sub UpdateController()
        ' SelectedIndex is -1 when a combo has no selection, and that value is copied as it is.
        v1 = cmboBacNetUnits.SelectedIndex
        v2 = cmboBacNetVelocityUnits.SelectedIndex
        v3 = cmboAfcVolumeUnits.SelectedIndex
        v4 = cmboAfcVelocityUnits.SelectedIndex
        v5 = AVC5_FhDisplayMode


        'send the command to the controller
        Write_AVC5_flUnits()
        ' Each write is followed by WaitTicker(10), so the two unit writes are not issued back to
        ' back.
        WaitTicker(10)
        Write_flUnits()
        WaitTicker(10)

        'show exit button and hide update buttons
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        'Change the color of the just updated controls back to White indicating we are done with the change
        cmboBacNetUnits.BackColor = Color.White
        cmboBacNetVelocityUnits.BackColor = Color.White
        cmboAfcVolumeUnits.BackColor = Color.White
        cmboAfcVelocityUnits.BackColor = Color.White
        cmboUiUnits.BackColor = Color.White
        CmboVelUnits.BackColor = Color.White
        '   Close the window upon successful send of data to controller
        '   set via Settings to avoid the confusion of the (Save Changes) and (Update Controller) button labels
        If My.Settings.CloseWindowAfterUpdate = True Then
            Me.Close()
        End If
        RefreshScreenData()
    End Sub
    Friend Sub RefreshScreenData()
        'copy the ui settings to the local channel controls
        cmboUiUnits.SelectedIndex = UiUnits
        CmboVelUnits.SelectedIndex = UiVelUnits


        ' The velocity controls are shown before the device-type check so that the AVC4000 branch
        ' can hide them again. With no device they stay visible.
        Label4.Visible = True
        cmboBacNetVelocityUnits.Visible = True
        'only update the screen if we are connected to a device
        If DeviceAvailable Then
            ' cmboBacNetUnits holds six items, so only stored values 0 to 5 are valid indices.
            ' Larger values fall back to index 0 (CFM) instead of throwing.
            If AVC5_BacNetVolUnits <= 5 Then
                cmboBacNetUnits.SelectedIndex = Val(AVC5_BacNetVolUnits)
            Else
                cmboBacNetUnits.SelectedIndex = 0
            End If

            ' cmboBacNetVelocityUnits holds three items (FPM, MPM, MPS), so the valid range is 0
            ' to 2.
            If AVC5_BacNetVelUnits <= 2 Then
                cmboBacNetVelocityUnits.SelectedIndex = Val(AVC5_BacNetVelUnits)
            Else
                cmboBacNetVelocityUnits.SelectedIndex = 0
            End If

            ' cmboAfcVolumeUnits holds three items (CFM, CMH, LPS), so the valid range is 0 to 2.
            If AVC5_DisplayVolUnits <= 2 Then
                cmboAfcVolumeUnits.SelectedIndex = Val(AVC5_DisplayVolUnits)
            Else
                cmboAfcVolumeUnits.SelectedIndex = 0
            End If

            ' cmboAfcVelocityUnits holds only two items (FPM, MPS), so the test is strictly less
            ' than 2, unlike the three-item lists.
            If AVC5_DisplayVelUnits < 2 Then
                cmboAfcVelocityUnits.SelectedIndex = Val(AVC5_DisplayVelUnits)
            Else
                cmboAfcVelocityUnits.SelectedIndex = 0
            End If

            ' DeviceType is compared as an exact string. Any value other than these two shows
            ' every group.
            If DeviceType = "AVC4000" Then
                gbAFC5000DisolayUnits.Visible = False
                Label4.Visible = False
                cmboBacNetVelocityUnits.Visible = False
                Label6.Visible = False
                CmboVelUnits.Visible = False
            ElseIf DeviceType = "AVC2000" Then
                GroupBox1.Visible = False
                gbAFC5000DisolayUnits.Visible = False
                Label6.Visible = False
                CmboVelUnits.Visible = False
                ' The AVC2000 layout moves GroupBox2 to the left and shrinks the window to fit one
                ' group. Load only restores the full 742x332 layout for other device types.
                GroupBox2.Location = New Point(12, 20)
                Me.Size = New Point(374, 278)
            Else
                gbAFC5000DisolayUnits.Visible = True
                Label4.Visible = True
                cmboBacNetVelocityUnits.Visible = True
                Label6.Visible = True
                CmboVelUnits.Visible = True
            End If
        Else
            ' With no device, polling is turned off and the combos keep whatever selection they
            ' already had.
            AutopollEnable = False
        End If
        'refresh screen controls
        cmboAfcVolumeUnits.BackColor = Color.White
        cmboAfcVelocityUnits.BackColor = Color.White
        cmboBacNetUnits.BackColor = Color.White
        cmboBacNetVelocityUnits.BackColor = Color.White
        cmboUiUnits.BackColor = Color.White
        CmboVelUnits.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

    End Sub
    ''' <summary>
    ''' Activated fires every time the dialog regains focus, so the controls are reloaded from the
    ''' globals unless a change is still pending. The BACnet combos are reread from AVC5_BacNetVolUnits and
    ''' AVC5_BacNetVelUnits, which their commit handlers never set, so the reload is skipped while an
    ''' unsent choice is shown. The other combos keep their choice because their handlers write the globals first.
    ''' </summary>
    Private Sub frmUnitsSelect_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not cmdUpdateScreen.Visible Then
            RefreshScreenData()
        End If
    End Sub
    Private Sub frmUnitsSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' These fields are typed Object so that they can hold whatever type the matching global has.
    ''' </summary>
    Private UiVelUnitsPrior As Object
    Private UiVelUnitsTextPrior As Object
    Private UiVolUnitsPrior As Object
    Private UiVolUnitsTextPrior As Object
    Private UiVelPrecisionPrior As Object
    Private UiVelPrecisionIndexPrior As Object
    Private UiVolPrecisionPrior As Object
    Private UiVolPrecisionIndexPrior As Object

    Private Sub frmAVC_UnitsSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hands focus back to the main form whenever this dialog closes, whichever path closed it.
        frmAVC_Main.Activate()
    End Sub

    Private Sub frmUnitsSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'put the screen in the correct screen location
        Me.Location = GetRelativePosition()
        If DeviceType <> "AVC2000" Then
            GroupBox1.Visible = True
            gbAFC5000DisolayUnits.Visible = True
            Label6.Visible = True
            CmboVelUnits.Visible = True
            GroupBox2.Location = New Point(364, 20)
            Me.Size = New Point(742, 332)
        End If
        'set the loopback texts as the starting point
        UiVelUnitsPrior = UiVelUnits
        UiVelUnitsTextPrior = UiVelUnitsText
        UiVolUnitsPrior = UiUnits
        UiVolUnitsTextPrior = UiUnitsText
        UiVolPrecisionPrior = UiDisplayPrecision
        UiVolPrecisionIndexPrior = UiDisplayPrecisionIndex
        UiVelPrecisionPrior = UiVelDisplayPrecision
        UiVelPrecisionIndexPrior = UiVelDisplayPrecisionIndex

        'update controls on screen
        RefreshScreenData()


        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub cmboBacNetUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboBacNetUnits.SelectionChangeCommitted
        cmboBacNetUnits.BackColor = Color.Yellow
        changeUpdateText()
        If DeviceAvailable Then
            'make the buttons visible
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub
    Private Sub cmboUiUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUiUnits.SelectionChangeCommitted
        'Establish the new UI units
        UiUnits = cmboUiUnits.SelectedIndex
        ' The list items are already upper case, so UCase only guards against edited item text.
        UiUnitsText = UCase(cmboUiUnits.SelectedItem)
        'Adjust the precision drop down units
        Select Case UiUnits
            Case 0
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                UiDisplayPrecision = "0"
                UiDisplayPrecisionIndex = 0
            Case 1
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                cmboUiDisplayPrecision.Items.Add("0.000")
                cmboUiDisplayPrecision.Items.Add("0.0000")
                UiDisplayPrecision = "0.000"
                UiDisplayPrecisionIndex = 4
            Case 2
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                UiDisplayPrecision = "0.0"
                UiDisplayPrecisionIndex = 2
            Case 3
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                UiDisplayPrecision = "0."
                UiDisplayPrecisionIndex = 1

            Case 4
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                UiDisplayPrecision = "0.00"
                UiDisplayPrecisionIndex = 3
            Case 5
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                UiDisplayPrecision = "0."
                UiDisplayPrecisionIndex = 1
        End Select

        'change the color of the changed control to yellow indicating that the screen value differs from the controller value
        cmboUiUnits.BackColor = Color.Yellow
        changeUpdateText()
        'make the buttons visible
        If DeviceAvailable Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub
    Private Sub cmboUiDisplayPrecision_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUiDisplayPrecision.SelectedIndexChanged
        UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
        UiDisplayPrecisionIndex = cmboUiDisplayPrecision.SelectedIndex

        ' CFM (index 0) is limited to whole numbers. For other units, index 0 ("0") is raised to
        ' index 1 ("0.").
        If UiUnits = 0 Then
            'if the Ui units is set to CFM, only whole numbers are allowed
            UiDisplayPrecision = 0
            UiDisplayPrecisionIndex = 0
        ElseIf cmboUiDisplayPrecision.SelectedIndex < 1 Then
            'if the requested precision is less than, 1 site must be set to 1 to avoid a blank display
            cmboUiDisplayPrecision.SelectedIndex = 1
            UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
            UiDisplayPrecisionIndex = 1
        End If

    End Sub
    Private Sub cmboUiDisplayPrecision_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUiDisplayPrecision.SelectionChangeCommitted
        UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
        UiDisplayPrecisionIndex = cmboUiDisplayPrecision.SelectedIndex

        If UiUnits = 0 Then
            'if the Ui units is set to CFM, only whole numbers are allowed
            UiDisplayPrecision = 0
            UiDisplayPrecisionIndex = 0
            cmboUiDisplayPrecision.SelectedIndex = 0

        ElseIf cmboUiDisplayPrecision.SelectedIndex < 1 Then
            'if the requested precision is less than, 1 site must be set to 1 to avoid a blank display
            cmboUiDisplayPrecision.SelectedIndex = 1
            UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
            UiDisplayPrecisionIndex = 1
        End If

    End Sub

    Private Sub cmboBacNetVelocityUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboBacNetVelocityUnits.SelectionChangeCommitted
        cmboBacNetVelocityUnits.BackColor = Color.Yellow
        changeUpdateText()
        If DeviceAvailable Then
            'make the buttons visible
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub
    Private Sub CmboVelUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmboVelUnits.SelectionChangeCommitted
        'Establish the new UI units
        UiVelUnits = CmboVelUnits.SelectedIndex
        UiVelUnitsText = UCase(CmboVelUnits.SelectedItem)
        'Adjust the precision drop down units
        Select Case UiVelUnits
            ' This rebuilds cmboUiDisplayPrecision, the same list the volume handler fills, so
            ' afterwards it holds the velocity choices. MPS (index 2) defaults to "0.00" at index
            ' 3.
            Case 0
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                UiVelDisplayPrecision = "0"
                UiVelDisplayPrecisionIndex = 0
            Case 1
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                UiVelDisplayPrecision = "0."
                UiVelDisplayPrecisionIndex = 1
            Case 2
                'adjust the precision drop down
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                UiVelDisplayPrecision = "0.00"
                UiVelDisplayPrecisionIndex = 3
        End Select

        'change the color of the changed control to yellow indicating that the screen value differs from the controller value
        CmboVelUnits.BackColor = Color.Yellow
        changeUpdateText()
        'make the buttons visible
        If DeviceAvailable Then
            'make the buttons visible
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub
    Private Sub cmboAfcVolumeUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboAfcVolumeUnits.SelectionChangeCommitted
        ' The device display global is written as soon as the selection is committed, before
        ' anything is sent. The combo index is stored directly (0 to 2).
        AVC5_DisplayVolUnits = cmboAfcVolumeUnits.SelectedIndex
        'change the color of the changed control to yellow indicating that the screen value differs from the controller value
        cmboAfcVolumeUnits.BackColor = Color.Yellow
        changeUpdateText()
        'make the buttons visible
        If DeviceAvailable Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub

    Private Sub cmboAfcVelocityUnits_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboAfcVelocityUnits.SelectionChangeCommitted
        ' Written on commit like the volume setting. Only 0 (FPM) and 1 (MPS) are possible from
        ' this list.
        AVC5_DisplayVelUnits = cmboAfcVelocityUnits.SelectedIndex
        'change the color of the changed control to yellow indicating that the screen value differs from the controller value
        cmboAfcVelocityUnits.BackColor = Color.Yellow
        changeUpdateText()
        'make the buttons visible
        If DeviceAvailable Then
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
            cmdUpdateScreen.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Only the PC-side globals are restored from the Load-time copies. The device-side combos are
    ''' reset by RefreshScreenData from the AVC5_ globals.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        'return control values back to the values found in the controller
        'copy the global units settings
        UiUnits = UiVolUnitsPrior
        UiUnitsText = UiVolUnitsTextPrior
        UiVelUnits = UiVelUnitsPrior
        UiVelUnitsText = UiVelUnitsTextPrior
        UiDisplayPrecision = UiVolPrecisionPrior
        UiDisplayPrecisionIndex = UiVolPrecisionIndexPrior
        UiVelDisplayPrecision = UiVelPrecisionPrior
        UiVelDisplayPrecisionIndex = UiVelPrecisionIndexPrior

        'save the controllerdatarequest and autopoll settings so we can restor them when this sub is done
        Dim TempDisableControllerDataRequests As Boolean = DisableControllerDataRequests
        Dim TempAutopollEnable As Boolean = AutopollEnable
        'disable autopolling and controllerdatarequests becuase these calls will overrun the command buffer and cause the write to fail
        'These settings will be reset at the end of this function
        DisableControllerDataRequests = True
        AutopollEnable = False

        AVC5_flUnits()
        WaitTicker(10)

        'restor the flag state
        DisableControllerDataRequests = TempDisableControllerDataRequests
        AutopollEnable = TempAutopollEnable

        'set the ui values
        RefreshScreenData()
    End Sub

    Private Sub changeUpdateText()
        ' Device-side changes decide the label: any yellow device combo gives "Update Controller".
        ' Only when all four are white does a yellow PC-side combo give "Save Changes". With
        ' nothing yellow, the text is left as it was.
        If cmboBacNetUnits.BackColor = Color.Yellow _
            Or cmboBacNetVelocityUnits.BackColor = Color.Yellow _
            Or cmboAfcVolumeUnits.BackColor = Color.Yellow _
            Or cmboAfcVelocityUnits.BackColor = Color.Yellow Then
            cmdUpdateController.Text = "Update Controller"
        ElseIf cmboUiUnits.BackColor = Color.Yellow _
            Or CmboVelUnits.BackColor = Color.Yellow Then
            cmdUpdateController.Text = "Save Changes"
        End If
    End Sub

    Private Sub cmboUiUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboUiUnits.SelectedIndexChanged

    End Sub
#End Region
End Class
