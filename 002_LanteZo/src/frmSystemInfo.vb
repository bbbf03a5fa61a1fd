' Shows a status panel for the connected device, where each row has a check box and stacked black,
' green and red LED images, and BringToFront picks which image shows. Load positions the form,
' runs GARVIDEXFirmwareTest and sets the rows, title and size from it and from DeviceType. Load
' then does one data refresh and starts tmr1000. Each tick refreshes the data, sets the check
' boxes from the shared status values and chooses each LED image. Both closing handlers stop the
' timer.
Imports System.Math
Imports System.Timers

Imports BLELibrary.UuidValue


Public Class frmSystemInfo
   ''' <summary>
   ''' Filled once in Load from GARVIDEXFirmwareTest. On each tick it gates the Bluetooth LED.
   ''' </summary>
   Dim GARVIDEXFirmwareLevel As Boolean = False

   Private Sub tmr1000_Tick(sender As Object, e As EventArgs) Handles tmr1000.Tick
      Try
         ' Skips the whole refresh while FormIsResizing is set.
         If FormIsResizing Then Exit Sub
         If DeviceType.Contains("GARVIDEX") Then
            sysInfo1GARVIDEX()
         Else
            sysInfo1AVC5()
         End If
         WaitTicker(10)

         ' BLE configuration is only read while frmCommunications reports a BLE user.
         If frmCommunications.BleUserStatus Then bleConfig1()

         WaitTicker(10)

         chkBACnetBoardAttached.CheckState = BACnetBoardStatus
         chkUSBPowerSelected.CheckState = UsbPowerStatus

         chkAccuNetBoardAttached.CheckState = AccunetBoardStatus

         chkAcPowerAttached.CheckState = AcPowerStatus

         ' The Bluetooth images chosen here do not last, because the block at 66 runs later in the
         ' same tick and its BringToFront decides what shows.
         If BACnetBoardStatus = CheckState.Checked Then
            ledBACnetBoardAttachedGreen.BringToFront()
            ledBluetoothConnectedGreen.BringToFront()
         Else
            ledBACnetBoardAttachedBlack.BringToFront()
            ledBluetoothConnectedBlack.BringToFront()
         End If

         If UsbPowerStatus = CheckState.Checked Then
            ledUSBPowerSelectedGreen.BringToFront()
            pnlledUSBPowerSelected.BackColor = Color.Red
         Else
            ledUSBPowerSelectedBlack.BringToFront()
            pnlledUSBPowerSelected.BackColor = Color.Transparent
         End If

         ' Val turns the status into a number so it can be compared with CheckState.Checked, which
         ' is 1.
         If Val(AccunetBoardStatus) = CheckState.Checked Then
            ledAccuNetBoardInstalledGreen.BringToFront()
         Else
            ledAccuNetBoardInstalledBlack.BringToFront()
         End If

         If AcPowerStatus = CheckState.Checked Then
            ledAcPowerAttachedGreen.BringToFront()
         Else
            ledAcPowerAttachedBlack.BringToFront()
         End If

         If DisplayStatus = CheckState.Checked Then
            ledDisplayConnectedGreen.BringToFront()
         Else
            ledDisplayConnectedBlack.BringToFront()
         End If

         ' And evaluates both operands. The LED is green only when the firmware flag and
         ' BluetoothBoardStatus are both true.
         If GARVIDEXFirmwareLevel And BluetoothBoardStatus Then
            ledBluetoothConnectedGreen.BringToFront()
         Else
            ledBluetoothConnectedBlack.BringToFront()
         End If

         ' For AVC4000 the AccuNet, Bluetooth and display labels and black LEDs are disabled again
         ' on every tick.
         If DeviceType = "AVC4000" Then
            ledAccuNetBoardInstalledBlack.Enabled = False
            Label3.Enabled = False
            ledBluetoothConnectedBlack.Enabled = False
            lblBluetoothConnected.Enabled = False
            lblDisplayConnected.Enabled = False
            ledDisplayConnectedBlack.Enabled = False
         End If


      Catch ex As Exception
         ' In debug mode the exception is shown, and answering Yes sets ForceCloseFromMainUI and
         ' ends the process. Otherwise the error is dropped and the next tick tries again.
         If DebugModeFlag Then
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
            MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo,
                                     "OOPS! Something went wrong")

            If MessageResponse = vbYes Then
               ForceCloseFromMainUI = True
               Application.[Exit]()
               End
            End If
         End If

         If DebugModeVFlag Then
            MsgBox(ex.Message)
            MsgBox(ex.StackTrace)
         End If
      End Try
   End Sub

   Private Sub frmSystemInfo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
      tmr1000.Enabled = False
   End Sub

   Private Sub frmSystemInfo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
      ' Stopping here, before FormClosed, keeps further ticks from running while the form closes.
      tmr1000.Stop()
   End Sub

   Private Sub frmSystemInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
      Me.Location = GetRelativePosition()
      GARVIDEXFirmwareLevel = CBool(GARVIDEXFirmwareTest())

      ' Bluetooth takes over the BACnet row. For GARVIDEX it moves to its own row below, and BACnet
      ' shows again.
      If CBool(GARVIDEXFirmwareTest()) Then
         lblBluetoothConnected.Visible = True
         ledBluetoothConnectedBlack.Visible = True
         ledBluetoothConnectedGreen.Visible = True
         ledBluetoothConnectedRed.Visible = True

         lblBACnetBoardInstalled.Visible = False
         ledBACnetBoardAttachedBlack.Visible = False
         ledBACnetBoardAttachedGreen.Visible = False
         ledBACnetBoardAttachedRed.Visible = False
      End If


      If DeviceType.Contains("GARVIDEX") Then
         ' The title uses the firmware test to choose between 3000 and 6000.
         Me.Text = If(Not GARVIDEXFirmwareTest, "GARVIDEX3000 Transmitter System Info", "GARVIDEX6000 Transmitter System Info")

         sysInfo1GARVIDEX()
         If CBool(GARVIDEXFirmwareTest()) Then
            ' All three Bluetooth images share one point, so only front order matters. The label
            ' sits 6 px lower, and the form grows to 302 px tall.
            Dim newLoc As New Point(32, 215)
            ledBluetoothConnectedRed.Location = newLoc
            ledBluetoothConnectedGreen.Location = newLoc
            ledBluetoothConnectedBlack.Location = newLoc

            lblBluetoothConnected.Location = New Point(70, 221)

            Me.Size = New Point(284, 302)

            lblBACnetBoardInstalled.Visible = True
            ledBACnetBoardAttachedBlack.Visible = True
            ledBACnetBoardAttachedGreen.Visible = True
            ledBACnetBoardAttachedRed.Visible = True
         End If
      Else
         ' A DeviceType that matches neither GARVIDEX nor AVC keeps the designer's title and size.
         If DeviceType.Contains("AVC") Then
            Me.Text = "AVC6000 Controller System Info"
            sysInfo1AVC5()
            Me.Size = New Point(284, 277)
         End If
      End If

      WaitTicker(10)
      ' The timer starts last, after the layout and the first refresh.
      tmr1000.Enabled = True
   End Sub
End Class
