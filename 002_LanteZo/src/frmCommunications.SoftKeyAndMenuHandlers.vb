' Holds the communications form's handlers for the query sequences, the five soft keys, timed
' polling and menu items. QueryAllCalls and QueryAllAimCalls run fixed lists of device queries
' with a WaitTicker pause after each, and keep the command buttons group disabled until the list
' ends. Soft keys 1 to 4 send their caption through CallButtomCommand, while key 5 sends its
' caption straight to PollData and handles the "Unknown Command/Key" reply itself. While chkPull
' is checked, tmrPush runs every checked key on each tick. FormIsResizing, set by the resize
' handlers, makes ticks skip during a resize.
Imports System.IO.Ports

Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs 34 queries in a fixed order and advances pbAVCConnect three steps after each one, 102
    ''' steps in all.
    ''' </summary>
    Sub QueryAllCalls()
        ' The group is re-enabled only at the end of the list, so the user cannot start another
        ' command mid-sequence. No Try block surrounds the list, so an exception from a query
        ' leaves the group disabled.
        gbCommandButtons.Enabled = False
        ' Version 0
        version()
        WaitTicker(10) '10ms delay between each call
        ' Three PerformStep calls per query. With Step 1, the bar fills only if its Maximum is at
        ' most 102 above its Minimum. PerformStep never moves Value past Maximum, so a smaller
        ' Maximum just stops the bar early.
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        ' Delayed Hz data
        rawHz()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        flshCnt()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        cpuId()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        cpuPass()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        cpuType()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        eSn()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        aoCfg()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        aoPoll()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        actCh()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        cfmCal_0()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        cfmCal_1()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        flUnits()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        macAddr()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        adjCfm()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        bacBaud()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        flDirty()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        modelString()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        mfrDate()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        tagString()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        aoScale()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        bacDevId()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        bacStatus()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next

        fArea()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        filtc()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        flowStatus()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        ftune()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        maxCfm()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        sysInfo1GARVIDEX()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        usbStatus()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        fCut()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        lfecOn()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        lfecOff()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        lfecCut()
        WaitTicker(10)
        For Count = 0 To 2
            pbAVCConnect.PerformStep()
        Next
        gbCommandButtons.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs the AIM query list without touching the progress bar. The pause after each of the last
    ''' three queries runs even when that query is skipped.
    ''' </summary>
    Sub QueryAllAimCalls()
        gbCommandButtons.Enabled = False
        ' Version 0
        AimAccunetId()
        WaitTicker(10) '10ms delay between each call
        AimCpuId()
        WaitTicker(10)
        AimCpuType()
        WaitTicker(10)
        AimEsn()
        WaitTicker(10)
        AimFlDirty()
        WaitTicker(10)
        AimFlshCnt()
        WaitTicker(10)
        AimHostEsn()
        WaitTicker(10)
        AimName()
        WaitTicker(10)
        AimNodeMap()
        WaitTicker(10)
        ' BleUserStatus is read again before each of the last three queries. If it turns True
        ' during an earlier call, every query after that point is skipped.
        If BleUserStatus = False Then 'This will abort the query to increase connection timeout
            AimSum()
        End If
        WaitTicker(10)
        If BleUserStatus = False Then
            AimVarOut()
        End If
        WaitTicker(10)
        If BleUserStatus = False Then
            AimVersion()
        End If
        WaitTicker(10)

        gbCommandButtons.Enabled = True

    End Sub

    '====================================================================
    '===================== Menu Bar Item clicks =========================
    '====================================================================

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        ' ShowDialog blocks until the About form closes, so the flag is True only while that
        ' dialog is open.
        DisplayHelpFromCommunications = True
        frmAbout.ShowDialog()
        DisplayHelpFromCommunications = False

    End Sub

    '=========================================================================================
    '================ Command Buttons Section  controlButtons Private Subs ==================
    '=========================================================================================
    Private Sub btnSoftKey5_MouseDown(sender As Object, e As MouseEventArgs) Handles btnSoftKey5.MouseDown
        'This button is a string text Command that can be changed by the user to get any data 

        If e.Button = Windows.Forms.MouseButtons.Right Then
            'On Right click run this loop
            btnSoftKey5.Text = InputBox("ENTER your Command String:", "User  Definable Command String", btnSoftKey5.Text)

            ' InputBox returns an empty string on Cancel as well as on empty input. Cancelling
            ' therefore resets the caption to "eSn" instead of keeping the old command.
            If btnSoftKey5.Text = "" Then
                btnSoftKey5.Text = "eSn"
            End If

            ' Keeps the tooltip in step with the new caption, including the "eSn" fallback.
            ToolTip1.SetToolTip(btnSoftKey5, btnSoftKey5.Text)


        End If
    End Sub
    ''' <summary>
    ''' Keys 1 to 4 use their caption as the command text. The caption can be replaced through the
    ''' context menu handlers further down.
    ''' </summary>
    Private Sub btnSoftKey1_Click(sender As System.Object, e As System.EventArgs) Handles btnSoftKey1.Click


        CallButtomCommand(btnSoftKey1.Text)

        Exit Sub

    End Sub
    Private Sub btnSoftKey2_Click(sender As System.Object, e As System.EventArgs) Handles btnSoftKey2.Click



        CallButtomCommand(btnSoftKey2.Text)

        Exit Sub

    End Sub
    Private Sub btnSoftkey3_Click(sender As System.Object, e As System.EventArgs) Handles btnSoftkey3.Click


        CallButtomCommand(btnSoftkey3.Text)

        Exit Sub

    End Sub

    Private Sub btnSoftKey4_Click(sender As System.Object, e As System.EventArgs) Handles btnSoftKey4.Click


        CallButtomCommand(btnSoftKey4.Text)

        Exit Sub

    End Sub

    ''' <summary>
    ''' Unlike keys 1 to 4, key 5 does not use CallButtomCommand. It passes its caption as both
    ''' arguments of PollData and checks the reply here.
    ''' </summary>
    Private Sub btnSoftKey5_Click(sender As System.Object, e As System.EventArgs) Handles btnSoftKey5.Click

        ' This button changes and is run from a dialog when invoked by the user

        txtSend.Text = btnSoftKey5.Text
        ' sender is the button, reached late-bound. It stays disabled only for the PollData call
        ' and is re-enabled before the reply is examined.
        sender.enabled = False 'This will disable the multiple buttton clicks
        txtReceived.Text = ""
        Response = PollData(txtSend.Text, txtSend.Text)
        sender.enabled = True
        ' InStr returns the match position, or 0 when absent. Any nonzero position counts as True,
        ' so the text may appear anywhere in the reply.
        If InStr(Response, "Unknown Command/Key") Then
            ' The message box shows the reply as both text and title. Response is then cleared so
            ' later code does not reuse the error text.
            MsgBox(Response, MsgBoxStyle.Critical, Response)
            Response = ""
            If LogRxErrors = True Then
                ' PrintLine writes to file number 3, which must already be open whenever
                ' LogRxErrors is True.
                PrintLine(3, TimeOfDay & "_Command: " & txtSend.Text & ", Response: " & txtReceived.Text)
            End If
            CommunicationsColor = CommunicationsErrorColor
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Sets key 5's caption to the clicked menu item. ToString on a ToolStripMenuItem gives its
    ''' Text.
    ''' </summary>
    Private Sub menuChoice5(sender As Object, e As System.EventArgs)
        Dim itemClicked As ToolStripMenuItem = sender
        Dim asn As Integer = itemClicked.Tag


        btnSoftKey5.Text = itemClicked.ToString

    End Sub
    '============================ Command Buttons Section Ends ============================

    '====================================================================
    '========= Pulling Private Sub====== Data Start ===================
    '====================================================================

    Private Sub tmrPush_Tick(sender As System.Object, e As System.EventArgs) Handles tmrPush.Tick


        'This sub will call only checked command buttons automatically

        If FormIsResizing = True Then
            ' The timer itself stays enabled, so polling resumes on the first tick after ResizeEnd
            ' clears the flag.
            Exit Sub
        End If

        ' Check to see if we need to poll
        If PollForData = True Then
            ' The timer stays off while the keys poll and while a poll's error message is open,
            ' so no tick starts inside another.
            tmrPush.Enabled = False


            ' All checked keys run within one tick, in order 1 to 5. Keys 1 to 4 go through
            ' CallButtomCommand, and key 5 repeats its click logic inline.
            If cb1.Checked = True Then
                CallButtomCommand(btnSoftKey1.Text)

            End If

            If cb2.Checked = True Then
                CallButtomCommand(btnSoftKey2.Text)

            End If


            If cb3.Checked = True Then
                CallButtomCommand(btnSoftkey3.Text)

            End If


            If cb4.Checked = True Then
                CallButtomCommand(btnSoftKey4.Text)

            End If
            If cb5.Checked = True Then
                txtSend.Text = btnSoftKey5.Text
                ' Here sender is tmrPush, not a button, and is already off for the block; it is
                ' set back on only after any error message, and the end of the block then sets it
                ' to the Pull box's state.
                sender.enabled = False 'This will disable the multiple buttton clicks
                txtReceived.Text = ""
                Response = PollData(txtSend.Text, txtSend.Text)
                ' An error reply opens a modal message box. Because tmrPush is off at this point,
                ' no further tick fires until the box is closed.
                If InStr(Response, "Unknown Command/Key") Then
                    MsgBox(Response, MsgBoxStyle.Critical, Response)
                    Response = ""
                    If LogRxErrors = True Then
                        PrintLine(3, TimeOfDay & "_Command: " & txtSend.Text & ", Response: " & txtReceived.Text)
                    End If
                    CommunicationsColor = CommunicationsErrorColor
                End If
                sender.enabled = True

            End If
            ' The timer is set back to match the Pull box rather than simply turned on. If Pull
            ' was unchecked during the poll, polling stays stopped. When PollForData is False, the
            ' timer is never touched and keeps ticking.
            tmrPush.Enabled = chkPull.Checked
        End If

    End Sub

    Private Sub chkPull_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPull.CheckedChanged


        'Event pushes Buttons on the interval while checkbox is checked
        'It also checks the value of the pull interval and defaults to 250 any value less than that value
        ' To keep Processor time to a minimum
        If Val(txtTmrPullInt.Text) < 250 Then
            ' Val reads the leading number. For example, "100" becomes "250", "abc" (Val 0)
            ' becomes "250", and "300ms" passes as 300.
            txtTmrPullInt.Text = "250"
        End If

        ' Interval is an Integer, so a fractional entry such as "300.7" is rounded to 301 by the
        ' implicit conversion.
        tmrPush.Interval = Val(txtTmrPullInt.Text)
        ' CheckState converts to Boolean: Unchecked (0) disables the timer, while Checked and
        ' Indeterminate enable it.
        tmrPush.Enabled = chkPull.CheckState
        ' The manual buttons stay disabled for as long as timed polling is on.
        gbCommandButtons.Enabled = Not (chkPull.Checked)
    End Sub

    ''' <summary>
    ''' Unchecking Pull raises CheckedChanged, which stops the timer and re-enables the buttons. A
    ''' new interval takes effect only when Pull is checked again. If Pull is already unchecked,
    ''' nothing else happens.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmrPullInt.KeyPress
        'Event disables chkPull when the text is changed

        chkPull.Checked = False
    End Sub

    '============================Pulling Data Section ends ============================


    '=========================================================================================
    '================ Menu Right Click  Context menu Set as  =================================
    '=========================================================================================

    Private Sub SetAsSoftKey1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetAsSoftKey1ToolStripMenuItem.Click
        ' SourceControl is the control the context menu was opened over. Its caption becomes key
        ' 1's command. The handlers for keys 2 to 4 below work the same way.
        btnSoftKey1.Text = cmsCommandButtons.SourceControl.Text
    End Sub

    Private Sub SetAsSoftKey2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetAsSoftKey2ToolStripMenuItem.Click
        btnSoftKey2.Text = cmsCommandButtons.SourceControl.Text
    End Sub

    Private Sub SetAsSoftKey3ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetAsSoftKey3ToolStripMenuItem.Click
        btnSoftkey3.Text = cmsCommandButtons.SourceControl.Text
    End Sub

    Private Sub SetAsSoftKey4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SetAsSoftKey4ToolStripMenuItem.Click
        btnSoftKey4.Text = cmsCommandButtons.SourceControl.Text
    End Sub

    '=========================================================================================
    '=================================================== Menu item click events ==============
    '=========================================================================================

    Private Sub QuickHelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuickHelpToolStripMenuItem.Click

        Dim PdfAddress As String
        ' The guide is expected beside the executable. Process.Start opens it with whatever
        ' program the shell associates with PDF files.
        PdfAddress = My.Application.Info.DirectoryPath & "/QuickGuide.pdf"
        System.Diagnostics.Process.Start(PdfAddress)

    End Sub
    Private Sub AllParametersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AllParametersToolStripMenuItem.Click

        Dim lbCheck As Boolean
        ' Polling is paused while the modal parameter view is open, then restored to its prior
        ' state. chkPull is not changed.
        lbCheck = tmrPush.Enabled
        tmrPush.Enabled = False
        frmViewAll.ShowDialog()
        tmrPush.Enabled = lbCheck
    End Sub

    Private Sub cmboComPort_MouseDown(sender As Object, e As MouseEventArgs) Handles cmboComPort.MouseDown
        ' Set the number FIRST

        cmboComBaud.SelectedItem = "115200"
        ' Opening the list re-reads the ports present now, so adapters plugged in since the last
        ' open appear.
        myPort = SerialPort.GetPortNames 'Get comm ports

        ' Add them to the cmboComPort combobox

        cmboComPort.Text = ""
        ' Items are cleared before adding so ports that disappeared are dropped. The emptied text
        ' means no port is selected until the user picks one.
        cmboComPort.Items.Clear()
        cmboComPort.Items.AddRange(myPort)

        ' Nothing in this handler re-enables the command buttons after a port is chosen.
        gbCommandButtons.Enabled = False
    End Sub

    Private Sub lblShowPassword_Click(sender As System.Object, e As System.EventArgs) Handles lblShowPassword.Click

        ' Green means the password is shown as plain text, and red means it is masked.
        If txtPassword.UseSystemPasswordChar Then
            lblShowPassword.ForeColor = Color.Green
            txtPassword.UseSystemPasswordChar = False
        Else
            lblShowPassword.ForeColor = Color.Red
            txtPassword.UseSystemPasswordChar = True
        End If

    End Sub

    '=========================================================================================
    ' Menu item click events
    '===============================================================================
    Private Sub MainDisplayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MainDisplayToolStripMenuItem.Click

        ' Unchecking Pull stops timed polling through CheckedChanged before ConnectToDevice runs.
        ' This happens only if Pull was checked, since otherwise no event fires.
        chkPull.Checked = False
        ConnectToDevice()
        frmMain.Show()
        frmMain.BringToFront()

    End Sub

    Private Sub frmCommunications_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin
        ' tmrPush_Tick reads this flag and skips polling until ResizeEnd clears it.
        FormIsResizing = True
    End Sub

    Private Sub frmCommunications_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        FormIsResizing = False
    End Sub

End Class
