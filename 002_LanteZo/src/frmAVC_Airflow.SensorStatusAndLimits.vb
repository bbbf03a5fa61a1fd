' Handles the airflow form's sensor status colouring, input clamping and refresh triggers.
' ActiveSensorTest colours four measured-frequency boxes green or red using a per-sensor latch
' kept in SensorPriorState, which persists between calls. Threshold and adjustment boxes are
' clamped to their ranges on each key release. ShowUpdate marks an edited box yellow and, when a
' device is available, reveals the update buttons, whose visibility is mirrored onto
' UpdateController. Activation, clicks and menu items call RefreshScreenData; activation enables
' tmrUpdateData and deactivation disables it.
Partial Public Class frmAVC_Airflow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies hysteresis per sensor: the latch turns on when measured Hz exceeds LfecOnAt, turns
    ''' off when it drops below LfecOffAt, and otherwise keeps its last value. Green needs both the
    ''' latch set and a reading above LfecOffAt. Example with on 50 and off 40: after a reading of
    ''' 55, a reading of 45 stays green, but 45 with the latch never set is red. A reading exactly
    ''' equal to off leaves the latch alone yet shows red. Val turns non-numeric text into 0.
    ''' </summary>
    Private Sub ActiveSensorTest()
        'Test Sensor 1
        If Val(txtSensor1MeasuredHz.Text) > Val(txtSensor1LfecOnAt.Text) Then SensorPriorState(1) = True
        If Val(txtSensor1MeasuredHz.Text) < Val(txtSensor1LfecOffAt.Text) Then SensorPriorState(1) = False
        If (Val(txtSensor1MeasuredHz.Text) > Val(txtSensor1LfecOffAt.Text)) And SensorPriorState(1) Then
            txtSensor1MeasuredHz.BackColor = Color.LightGreen
            txtSensor1MeasuredHz.ForeColor = Color.Black
        Else
            txtSensor1MeasuredHz.BackColor = Color.Red
            txtSensor1MeasuredHz.ForeColor = Color.White
        End If
        'Test Sensor 2
        If Val(txtSensor2MeasuredHz.Text) > Val(txtSensor2LfecOnAt.Text) Then SensorPriorState(2) = True
        If Val(txtSensor2MeasuredHz.Text) < Val(txtSensor2LfecOffAt.Text) Then SensorPriorState(2) = False
        ' Comparison binds tighter than And in VB, so this matches sensor 1's parenthesized test.
        If Val(txtSensor2MeasuredHz.Text) > Val(txtSensor2LfecOffAt.Text) And SensorPriorState(2) Then
            txtSensor2MeasuredHz.BackColor = Color.LightGreen
            txtSensor2MeasuredHz.ForeColor = Color.Black
        Else
            txtSensor2MeasuredHz.BackColor = Color.Red
            txtSensor2MeasuredHz.ForeColor = Color.White
        End If
        'Test Sensor 3
        If Val(txtSensor3MeasuredHz.Text) > Val(txtSensor3LfecOnAt.Text) Then SensorPriorState(3) = True
        If Val(txtSensor3MeasuredHz.Text) < Val(txtSensor3LfecOffAt.Text) Then SensorPriorState(3) = False
        If Val(txtSensor3MeasuredHz.Text) > Val(txtSensor3LfecOffAt.Text) And SensorPriorState(3) Then
            txtSensor3MeasuredHz.BackColor = Color.LightGreen
            txtSensor3MeasuredHz.ForeColor = Color.Black
        Else
            txtSensor3MeasuredHz.BackColor = Color.Red
            txtSensor3MeasuredHz.ForeColor = Color.White
        End If
        'Test Sensor 4
        If Val(txtSensor4MeasuredHz.Text) > Val(txtSensor4LfecOnAt.Text) Then SensorPriorState(4) = True
        If Val(txtSensor4MeasuredHz.Text) < Val(txtSensor4LfecOffAt.Text) Then SensorPriorState(4) = False
        If Val(txtSensor4MeasuredHz.Text) > Val(txtSensor4LfecOffAt.Text) And SensorPriorState(4) Then
            txtSensor4MeasuredHz.BackColor = Color.LightGreen
            txtSensor4MeasuredHz.ForeColor = Color.Black
        Else
            txtSensor4MeasuredHz.BackColor = Color.Red
            txtSensor4MeasuredHz.ForeColor = Color.White
        End If
    End Sub

    Private Sub cmdUpdateControllerView_VisibleChanged(sender As Object, e As EventArgs) Handles cmdUpdateControllerView.VisibleChanged
        ' Mirrors visibility, so when ShowUpdate reveals cmdUpdateControllerView, UpdateController
        ' appears with it.
        UpdateController.Visible = cmdUpdateControllerView.Visible
    End Sub

    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        ' Reuses the other button's click handler, so both buttons run one update path.
        cmdUpdateControllerView_Click(sender, e)
    End Sub

    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere; it flags the box through
    ''' ShowUpdate.
    ''' </summary>
    Private Sub txtSensorPair1LfecPercent_KeyDown1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        'Lfec Changed.
        ShowUpdate(sender)

    End Sub

    Private Sub txtSensorPair2LfecPercent_KeyDown1(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        'Lfec Changed.
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor1AmplitudeThreshold_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor1AmplitudeThreshold.KeyUp
        ' Clamps to 1 to 255 on each key release. Val gives 0 for empty or non-numeric text, so
        ' such text becomes "1", and "300" becomes "255".
        If Val(txtSensor1AmplitudeThreshold.Text) < 1 Then txtSensor1AmplitudeThreshold.Text = "1"
        If Val(txtSensor1AmplitudeThreshold.Text) > 255 Then txtSensor1AmplitudeThreshold.Text = "255"
    End Sub

    Private Sub txtSensor2AmplitudeThreshold_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor2AmplitudeThreshold.KeyUp
        If Val(txtSensor2AmplitudeThreshold.Text) < 1 Then txtSensor2AmplitudeThreshold.Text = "1"
        If Val(txtSensor2AmplitudeThreshold.Text) > 255 Then txtSensor2AmplitudeThreshold.Text = "255"
    End Sub

    Private Sub txtSensor3AmplitudeThreshold_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor3AmplitudeThreshold.KeyUp
        If Val(txtSensor3AmplitudeThreshold.Text) < 1 Then txtSensor3AmplitudeThreshold.Text = "1"
        If Val(txtSensor3AmplitudeThreshold.Text) > 255 Then txtSensor3AmplitudeThreshold.Text = "255"
    End Sub

    Private Sub txtSensor4AmplitudeThreshold_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor4AmplitudeThreshold.KeyUp
        If Val(txtSensor4AmplitudeThreshold.Text) < 1 Then txtSensor4AmplitudeThreshold.Text = "1"
        If Val(txtSensor4AmplitudeThreshold.Text) > 255 Then txtSensor4AmplitudeThreshold.Text = "255"
    End Sub

    Private Sub txtSensorPair1CfmAdjust_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1CfmAdjust.KeyUp
        ' Clamps to -20 to 20. Empty text reads as 0 and is left unchanged.
        If Val(txtSensorPair1CfmAdjust.Text) < -20 Then txtSensorPair1CfmAdjust.Text = "-20"
        If Val(txtSensorPair1CfmAdjust.Text) > 20 Then txtSensorPair1CfmAdjust.Text = "20"
    End Sub

    Private Sub txtSensorPair2CfmAdjust_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair2CfmAdjust.KeyUp
        If Val(txtSensorPair2CfmAdjust.Text) < -20 Then txtSensorPair2CfmAdjust.Text = "-20"
        If Val(txtSensorPair2CfmAdjust.Text) > 20 Then txtSensorPair2CfmAdjust.Text = "20"
    End Sub

    Friend Sub ShowUpdate(sender As Object)
        ' sender is late-bound Object, so this relies on Option Strict Off and fails at run time
        ' if sender has no BackColor.
        sender.BackColor = Color.Yellow
        ' The yellow mark is applied regardless of device state; only the update buttons wait for
        ' DeviceAvailable.
        If DeviceAvailable Then
            cmdUpdateControllerView.Visible = True
            cmdUpdateScreen.Visible = True
        End If
    End Sub

    Private Sub txtNumberOfActiveSensors_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNumberOfActiveSensors.TextChanged
    End Sub

    Private Sub txtNumberOfActiveSensors_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtNumberOfActiveSensors.Validating
        'Valid entries for SN when using device type AVC4000 may only be 2.
        If DeviceType = "AVC4000" And txtNumberOfActiveSensors.Text <> "2" Then
            ' Any other entry is overwritten with "2" when focus leaves the box; other device
            ' types are not checked here.
            txtNumberOfActiveSensors.Text = "2"
        End If
    End Sub
    Private Sub frmAirflow_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Refreshes first so the screen is current before timed updates resume.
        RefreshScreenData()
        tmrUpdateData.Enabled = True
    End Sub

    Private Sub frmAirflow_Click(sender As Object, e As EventArgs) Handles Me.Click
        RefreshScreenData()
    End Sub

    Private Sub frmAirflow_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Stops timed updates while the form is not active; Activated re-enables them.
        tmrUpdateData.Enabled = False
    End Sub

    Private Sub frmAirflow_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        RefreshScreenData()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        RefreshScreenData()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
