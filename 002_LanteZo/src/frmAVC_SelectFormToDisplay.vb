''' <summary>
''' A menu form whose buttons each open another form by passing that form's name as a string to
''' ShowUiWindow. When it loads, it moves itself to the position returned by GetRelativePosition.
''' The click handlers share no state, and each one runs on its own.
''' </summary>
Public Class frmAVC_SelectFormToDisplay
    Private Sub cmdDisplayFrmActuator_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayFrmActuator.Click
        ShowUiWindow("frmAVC_Actuator", 0, 0)
    End Sub
    Private Sub cmdDisplayfrmAiConfig_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayfrmAiConfig.Click
        ShowUiWindow("frmAVC_AiConfig", 0, 0)
    End Sub
    Private Sub cmdDisplayfrmAirflow_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayfrmAirflow.Click
        ' The default instance of the airflow form is disabled before ShowUiWindow runs, and this
        ' handler never enables it again.
        frmAVC_Airflow.Enabled = False
        ShowUiWindow("frmAVC_Airflow", 0, 0)
    End Sub
    Private Sub cmdDisplayfrmAlarms_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayfrmAlarms.Click
        ShowUiWindow("frmAVC_Alarms", 0, 0)
    End Sub
    Private Sub cmdDisplayfrmAoConfig_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayfrmAoConfig.Click
        ShowUiWindow("frmAVC_AoConfig", 0, 0)
    End Sub
    Private Sub cmdDisplayfrmControls_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayfrmControls.Click
        ShowUiWindow("frmAVC_Controls", 0, 0)
    End Sub
    Private Sub cmdDisplayfrmIdentification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayfrmIdentification.Click
        ' The identification form is the only one opened here with 1 instead of 0 as the second
        ' argument.
        ShowUiWindow("frmAVC_Identification", 1, 0)
    End Sub
    Private Sub cmdDisplayfrmSystem_Click(sender As System.Object, e As System.EventArgs) Handles cmdDisplayfrmSystem.Click
        ShowUiWindow("frmAVC_System", 0, 0)
    End Sub

    Private Sub cmdSetpointConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetpointConfiguration.Click
        ShowUiWindow("frmAVC_Setpoints", 0, 0)
    End Sub

    Private Sub frmAVC_SelectFormToDisplay_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Load runs before the form is first shown, so it appears directly at the computed
        ' location.
        Me.Location = GetRelativePosition()
    End Sub
End Class
