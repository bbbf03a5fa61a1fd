''' <summary>
''' Checks for ClickOnce updates through System.Deployment and installs them. The manual path first
''' calls IsNetworkDeployed, which reaches the deployment type only through NetworkDeployed, so a
''' type that cannot load becomes False. CheckForDeployedUpdate then queries the deployment server.
''' It asks the user before installing an optional update and installs a mandatory one after a
''' notice. CheckForUpdatesAtCommunicationsForm runs the same query without any message boxes and
''' only sets the AVTupdateAvailable flag for other code to read.
''' </summary>
Module Mod7_CheckForUpdates
    '10/2/13 new, manual check for updates

    Public Sub CheckForUpdatesManualy()
        ' Copies that are not network deployed get a message and stop here, so
        ' CheckForDeployedUpdate is only reached from a ClickOnce install.
        If Not IsNetworkDeployed() Then
            MessageBox.Show("Updates to this application must be completed manually")
            Return
        End If
        CheckForDeployedUpdate()
    End Sub

    ''' <summary>
    ''' False also where System.Deployment holds no ApplicationDeployment (Mono): there the type
    ''' cannot load, so it is only touched in NetworkDeployed and CheckForDeployedUpdate.
    ''' </summary>
    Private Function IsNetworkDeployed() As Boolean
        Try
            ' The property is read in a separate method so that a failure to load
            ' ApplicationDeployment is raised at this call, inside the Try, and not before this
            ' method's own body starts.
            Return NetworkDeployed()
        Catch ex As TypeLoadException
            Return False
        End Try
    End Function

    Private Function NetworkDeployed() As Boolean
        Return System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed
    End Function

    Private Sub CheckForDeployedUpdate()
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing

        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment

            Try
                ' CheckForDetailedUpdate contacts the deployment server. Each Catch below returns,
                ' so info is never read while it is still Nothing.
                info = ad.CheckForDetailedUpdate()

            Catch dde As System.Deployment.Application.DeploymentDownloadException
                ' This exception will be thrown if the application cannot connect to the deployment server
                ' to check for updates.
                MessageBox.Show("The new version of the application cannot be downloaded at this time. " & vbLf & vbLf & "Please check your network connection, or try again later. Error: " & dde.Message)
                Return

            Catch ioe As InvalidOperationException
                ' This can occur if the application is not running in a ClickOnce deployment.
                MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " + ioe.Message)
                Return

            End Try

            If (info.UpdateAvailable) Then
                Dim doUpdate As Boolean = True

                ' An optional update waits for the user. Any answer other than OK sets doUpdate to
                ' False and skips the install.
                If (Not info.IsUpdateRequired) Then
                    Dim dr As DialogResult = MessageBox.Show("An update is available. Would you like to update the application now?", "Update Available", MessageBoxButtons.OKCancel)
                    If (Windows.Forms.DialogResult.OK <> dr) Then
                        doUpdate = False
                    End If
                Else
                    ' Display the required message with the minimum required version that the UpdateCheckInfo
                    ' object returned.
                    MessageBox.Show("This application has detected a mandatory update from your current " & _
                        "version to version " & info.MinimumRequiredVersion.ToString() & _
                        ". The application will now install the update and restart.", _
                        "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' A mandatory update skips the prompt and arrives here with doUpdate still True
                ' after the notice.
                If (doUpdate) Then
                    Try
                        ' Update downloads and installs the new version while the current copy
                        ' keeps running, which is why the user is told to restart.
                        ad.Update()
                        MessageBox.Show("The application has been upgraded, please restart GARVIDEX Insight to install the upgrade.")
                    Catch dde As System.Deployment.Application.DeploymentDownloadException
                        MessageBox.Show("Cannot install the latest version of the application. " & vbLf & vbLf & "Please check your network connection, or try again later.")
                        Return
                    End Try

                End If

            Else
                MessageBox.Show("There are no updates available for this application")
            End If

        Else
            MessageBox.Show("Updates to this application must be completed manually")
        End If
    End Sub
    Public Sub CheckForUpdatesAtCommunicationsForm()
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing
        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            Try
                info = ad.CheckForDetailedUpdate()
            Catch dde As System.Deployment.Application.DeploymentDownloadException
                ' On either failure the method returns without touching AVTupdateAvailable, so the
                ' flag keeps its previous value.
                Return
            Catch ioe As InvalidOperationException
                Return
            End Try
            If (info.UpdateAvailable) Then
                AVTupdateAvailable = True
            End If
        Else
            ' Outside a network deployment no update can be applied, so the flag is cleared.
            AVTupdateAvailable = False
        End If
    End Sub
End Module
