Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerAo.Visible = False

        FormLoading = True
        RefreshScreenData()
        FormLoading = False

        BACnetChosen = False
    End Sub


    Private Sub cmdUpdateControllerAo_Click(sender As Object, e As EventArgs) Handles cmdUpdateControllerAo.Click
        ' Val reads non-numeric text as 0, and equal min and max values are accepted.
        If Val(txtEuHigh.Text) < Val(txtEuLow.Text) Then
            openMessageForm("The Airflow Volume Min Airflow setting must be less than Airflow Volume Max Airflow setting", PublicMessageOptions.EXCLAMATION, "")
            Exit Sub
        End If
        ' Save the current polling flags so they go back to their earlier values after the write,
        ' instead of being forced back on.
        Dim disableDataRequest As Boolean = DisableControllerDataRequests
        Dim fullAutoPollEnable As Boolean = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateControllerAo()

        DisableControllerDataRequests = disableDataRequest
        AutopollEnable = fullAutoPollEnable

        ' This only marks the settings for saving; nothing here writes to flash.
        NeedToCommitToFlash = True

        'Close window
        If My.Settings.CloseWindowAfterUpdate = True Or BACnetConfigPressed = True Then
            ' BACnetChosen records whether the close came from the BACnet configuration path.
            If BACnetConfigPressed Then
                BACnetChosen = True
            Else
                BACnetChosen = False
            End If
            Me.Close()
        End If
    End Sub

End Class
