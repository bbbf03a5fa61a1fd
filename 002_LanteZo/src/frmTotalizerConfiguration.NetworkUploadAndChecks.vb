Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pushes the AccuNet device table to the totalizer in two phases. First it issues a "del"
    ''' write for each of the 20 table slots. Then it issues an "add" write for slots 1 through
    ''' TotalNumberOfAccunetDevices, taking each slot's value from the matching
    ''' txtAccunetDefaultValue box. The progress controls are shown at the start and hidden again at
    ''' the end. The wait cursor stays up for the whole run because every write is followed by a
    ''' blocking WaitTicker pause.
    ''' </summary>
    Sub sendAccunetConfigurationToDevice()
        Me.Cursor = Cursors.WaitCursor
        ' The status label is cleared before it is shown, so text left over from an earlier run
        ' never flashes up before the first formatting message.
        lblUploadingAccuNetTotalizerID.Text = ""
        lblUploadingAccuNetTotalizerID.Visible = True

        pbAddingAccunetDevices.Visible = True
        pbAddingAccunetDevices.Value = 1
        pbConfigureNetwork.Value = 0
        pbConfigureNetwork.Visible = True
        lblSendConfiguration.Visible = True

        ' The bar's maximum equals the device count, and each add step below increments it once,
        ' so it is full exactly when the last configured slot is sent. With a count of 3 it goes
        ' 0, 1, 2, 3 of 3. With a count of 0 no add step runs and the bar stays empty.
        pbConfigureNetwork.Maximum = TotalNumberOfAccunetDevices

        'format
        For g = 1 To 20
            ' Formatting covers all 20 slots whatever the device count, so this phase always costs
            ' 20 writes; only the add phase grows with the count.
            lblUploadingAccuNetTotalizerID.Text = "Formatting Totalizer Table " & g.ToString
            ' Each format step waits 10 ticker units before the write and 500 after it, so the
            ' formatting phase alone adds 20 x 510 = 10200 units of waiting.
            v1 = "del" : v2 = g.ToString : WaitTicker(10) : WriteAimTotalizer() : WaitTicker(500)

        Next

        'add only devices in total number of devices

        If TotalNumberOfAccunetDevices >= 1 Then
            ' Slot n is added only when the device count is at least n, so a count of 5 runs the
            ' blocks for slots 1 through 5 and skips the rest. Slot numbers are sent as text,
            ' matching the strings built from g in the delete phase.
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 1"
            ' After each add the pause grows by 500 per slot, so slot n waits 500 x n: slot 1
            ' waits 500 and slot 20 waits 10000. Then the progress bar advances, and the slot's
            ' box is made read-only so the value just sent can no longer be typed over on this
            ' form.
            v1 = "add" : v2 = "1" : v3 = txtAccunetDefaultValue1.Text : WriteAimTotalizer() : WaitTicker(500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue1.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 2 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 2"
            ' The post-write wait keeps climbing by 500 per slot, so adding N devices costs 500 x
            ' N(N+1)/2 plus 10 x N units. For N = 4 that is 5000 + 40 = 5040.
            v1 = "add" : v2 = "2" : v3 = txtAccunetDefaultValue2.Text : WriteAimTotalizer() : WaitTicker(1000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue2.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 3 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 3"

            v1 = "add" : v2 = "3" : v3 = txtAccunetDefaultValue3.Text : WriteAimTotalizer() : WaitTicker(1500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue3.ReadOnly = True

        End If

        If TotalNumberOfAccunetDevices >= 4 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 4"

            v1 = "add" : v2 = "4" : v3 = txtAccunetDefaultValue4.Text : WriteAimTotalizer() : WaitTicker(2000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue4.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 5 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 5"
            v1 = "add" : v2 = "5" : v3 = txtAccunetDefaultValue5.Text : WriteAimTotalizer() : WaitTicker(2500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue5.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 6 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 6"

            v1 = "add" : v2 = "6" : v3 = txtAccunetDefaultValue6.Text : WriteAimTotalizer() : WaitTicker(3000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue6.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 7 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 7"
            v1 = "add" : v2 = "7" : v3 = txtAccunetDefaultValue7.Text : WriteAimTotalizer() : WaitTicker(3500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue7.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 8 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 8"
            v1 = "add" : v2 = "8" : v3 = txtAccunetDefaultValue8.Text : WriteAimTotalizer() : WaitTicker(4000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue8.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 9 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 9"
            v1 = "add" : v2 = "9" : v3 = txtAccunetDefaultValue9.Text : WriteAimTotalizer() : WaitTicker(4500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue9.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 10 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 10"
            ' For a full table of 20 devices the add phase waits 500 x 210 + 20 x 10 = 105200
            ' units, about ten times the formatting phase.
            v1 = "add" : v2 = "10" : v3 = txtAccunetDefaultValue10.Text : WriteAimTotalizer() : WaitTicker(5000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue10.ReadOnly = True

        End If

        If TotalNumberOfAccunetDevices >= 11 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 11"
            v1 = "add" : v2 = "11" : v3 = txtAccunetDefaultValue11.Text : WriteAimTotalizer() : WaitTicker(5500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue11.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 12 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 12"
            v1 = "add" : v2 = "12" : v3 = txtAccunetDefaultValue12.Text : WriteAimTotalizer() : WaitTicker(6000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue12.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 13 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 13"
            v1 = "add" : v2 = "13" : v3 = txtAccunetDefaultValue13.Text : WriteAimTotalizer() : WaitTicker(6500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue13.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 14 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 14"
            v1 = "add" : v2 = "14" : v3 = txtAccunetDefaultValue14.Text : WriteAimTotalizer() : WaitTicker(7000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue14.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 15 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 15"
            v1 = "add" : v2 = "15" : v3 = txtAccunetDefaultValue15.Text : WriteAimTotalizer() : WaitTicker(7500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue15.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 16 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 16"
            v1 = "add" : v2 = "16" : v3 = txtAccunetDefaultValue16.Text : WriteAimTotalizer() : WaitTicker(8000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue16.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 17 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 17"
            v1 = "add" : v2 = "17" : v3 = txtAccunetDefaultValue17.Text : WriteAimTotalizer() : WaitTicker(8500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue17.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 18 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 18"
            v1 = "add" : v2 = "18" : v3 = txtAccunetDefaultValue18.Text : WriteAimTotalizer() : WaitTicker(9000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue18.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 19 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 19"

            v1 = "add" : v2 = "19" : v3 = txtAccunetDefaultValue19.Text : WriteAimTotalizer() : WaitTicker(9500) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue19.ReadOnly = True
        End If

        If TotalNumberOfAccunetDevices >= 20 Then
            lblUploadingAccuNetTotalizerID.Text = "Adding AccuNet Device ID 20"

            ' Slot 20 is the highest slot any add step writes, and its pause of 10000 is the
            ' longest single wait in the method.
            v1 = "add" : v2 = "20" : v3 = txtAccunetDefaultValue20.Text : WriteAimTotalizer() : WaitTicker(10000) : pbConfigureNetwork.Increment(1) : WaitTicker(10) : txtAccunetDefaultValue20.ReadOnly = True
        End If

        ' Teardown undoes each visibility change made at the start and returns
        ' pbAddingAccunetDevices from 1 to 0. The form is left as it was, apart from the boxes
        ' just made read-only.
        lblUploadingAccuNetTotalizerID.Text = ""
        lblUploadingAccuNetTotalizerID.Visible = False
        pbConfigureNetwork.Visible = False
        pbAddingAccunetDevices.Value = 0
        pbAddingAccunetDevices.Visible = False
        lblSendConfiguration.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each of the twenty default-value boxes sends its keystrokes to KeyPressService with the same
    ''' digit string, 0123456789, so all slots share one input rule.
    ''' </summary>
    Private Sub txtAccunetDefaultValue1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue1.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue2.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue3.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue4.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue5.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue6.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue7.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue8.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue9.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue10.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    ''' <summary>
    ''' Handlers for boxes 11 to 20 are declared out of numeric order. Each one is tied to its own
    ''' box by its Handles clause, so declaration order has no effect on which box it serves.
    ''' </summary>
    Private Sub txtAccunetDefaultValue13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue13.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue12.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue11.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue20.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue19.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue18.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue17_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue17.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue16_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue16.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue15.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    Private Sub txtAccunetDefaultValue14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAccunetDefaultValue14.KeyPress
        KeyPressService(sender, e, "0123456789")
    End Sub

    ''' <summary>
    ''' Runs on every tick of tmr500 and re-checks that each box within the device count holds a
    ''' value. The configuration buttons and the offline-value label are shown only when none of
    ''' those boxes is blank.
    ''' </summary>
    Private Sub tmr500_Tick(sender As Object, e As EventArgs) Handles tmr500.Tick
        'check to see if accunet device isnt configured. if so, show warning label
        Dim ErrorFlag As Boolean = False
        ' A box counts as missing only when its text is exactly empty, so a box holding a space
        ' passes. Boxes above the device count are ignored, so with a count of 3 an empty box 7
        ' does not raise the flag.
        If TotalNumberOfAccunetDevices >= 1 And txtAccunetDefaultValue1.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 2 And txtAccunetDefaultValue2.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 3 And txtAccunetDefaultValue3.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 4 And txtAccunetDefaultValue4.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 5 And txtAccunetDefaultValue5.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 6 And txtAccunetDefaultValue6.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 7 And txtAccunetDefaultValue7.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 8 And txtAccunetDefaultValue8.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 9 And txtAccunetDefaultValue9.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 10 And txtAccunetDefaultValue10.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 11 And txtAccunetDefaultValue11.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 12 And txtAccunetDefaultValue12.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 13 And txtAccunetDefaultValue13.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 14 And txtAccunetDefaultValue14.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 15 And txtAccunetDefaultValue15.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 16 And txtAccunetDefaultValue16.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 17 And txtAccunetDefaultValue17.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 18 And txtAccunetDefaultValue18.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 19 And txtAccunetDefaultValue19.Text = "" Then ErrorFlag = True
        If TotalNumberOfAccunetDevices >= 20 And txtAccunetDefaultValue20.Text = "" Then ErrorFlag = True

        ' One blank box is enough to keep the flag set, since every check can only set it to True
        ' and none clears it.
        If ErrorFlag = True Then
            ' The configuration buttons are hidden while any value is missing, so the upload
            ' cannot be started from them until every configured slot is filled.
            pnlConfigurationButtons.Visible = False
            lblOfflineValues.Visible = False
            ' Inverting the current visibility on each tick makes the prompt blink while a value
            ' is missing, changing state once per tick.
            lblEnterOfflineValues.Visible = Not lblEnterOfflineValues.Visible
        Else
            ' Once every box is filled the prompt is forced hidden, so it never stays visible from
            ' whatever point the blink cycle had reached.
            lblEnterOfflineValues.Visible = False
            pnlConfigurationButtons.Visible = True
            lblOfflineValues.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Finds which slot the currently connected unit occupies by comparing ElecSerialNumber with
    ''' the numeric value of each slot's serial-number box, in order from 1 to 20. With no declared
    ''' return type the function returns Object. A match yields text such as "7", while no match
    ''' yields the Integer 0, so callers receive two different types.
    ''' </summary>
    Function TestForConfiguration()

        'looks at the currently connected valve and determines what the device id is

        If Val(txtAccunetDevice1Esn.Text) = ElecSerialNumber Then Return "1"
        ' The checks run from slot 1 upward and return at the first match, so if two boxes hold
        ' the same serial number the lower slot wins. Val reads only the leading number, so a box
        ' reading 1234abc compares as 1234.
        If Val(txtAccunetDevice2Esn.Text) = ElecSerialNumber Then Return "2"
        If Val(txtAccunetDevice3Esn.Text) = ElecSerialNumber Then Return "3"
        If Val(txtAccunetDevice4Esn.Text) = ElecSerialNumber Then Return "4"
        If Val(txtAccunetDevice5Esn.Text) = ElecSerialNumber Then Return "5"
        If Val(txtAccunetDevice6Esn.Text) = ElecSerialNumber Then Return "6"
        If Val(txtAccunetDevice7Esn.Text) = ElecSerialNumber Then Return "7"
        If Val(txtAccunetDevice8Esn.Text) = ElecSerialNumber Then Return "8"
        If Val(txtAccunetDevice9Esn.Text) = ElecSerialNumber Then Return "9"
        If Val(txtAccunetDevice10Esn.Text) = ElecSerialNumber Then Return "10"
        If Val(txtAccunetDevice11Esn.Text) = ElecSerialNumber Then Return "11"
        If Val(txtAccunetDevice12Esn.Text) = ElecSerialNumber Then Return "12"
        If Val(txtAccunetDevice13Esn.Text) = ElecSerialNumber Then Return "13"
        If Val(txtAccunetDevice14Esn.Text) = ElecSerialNumber Then Return "14"
        If Val(txtAccunetDevice15Esn.Text) = ElecSerialNumber Then Return "15"
        If Val(txtAccunetDevice16Esn.Text) = ElecSerialNumber Then Return "16"
        If Val(txtAccunetDevice17Esn.Text) = ElecSerialNumber Then Return "17"
        If Val(txtAccunetDevice18Esn.Text) = ElecSerialNumber Then Return "18"
        If Val(txtAccunetDevice19Esn.Text) = ElecSerialNumber Then Return "19"
        If Val(txtAccunetDevice20Esn.Text) = ElecSerialNumber Then Return "20"

        ' Reached only when no slot from 1 to 20 matches. The result here is the number 0, not the
        ' string "0" that the matching branches would use.
        Return 0
    End Function
End Class
