Module Public_Functions
    Friend Function IsConnectionAvailable()
        Dim objResponse As System.Net.WebResponse
        Dim objRequest As System.Net.WebRequest
        Dim objURL As System.Uri

        ' Sets the URL to check.
        objURL = New System.Uri("http://www.google.com")

        ' Request a response from URL.
        objRequest = System.Net.WebRequest.Create(objURL)

        Try
            ' Returns a response from an Internet resource.
            objResponse = objRequest.GetResponse
            ' Closes response.
            objResponse.Close()
            objResponse = Nothing
            Return True
        Catch ex As Exception
            objResponse = Nothing
            objRequest = Nothing
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Validates the key on startup
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub validateKey()
        'Done first because it will not require any Internet connection
        Try
            Dim keySet As String
            FileOpen(1, My.Computer.FileSystem.SpecialDirectories.Desktop & "\ACUserLevel$Override.txt", OpenMode.Input)

            keySet = LineInput(1)
            If Not keySet Is Nothing AndAlso keySet.Trim() <> "" Then
                My.Settings.UserAccessLevel = Val(keySet)

                FileClose(1)
                Return
            End If

            FileClose(1)
        Catch exception As Exception
            FileClose(1)
        End Try

        'If there is a connection
        Try
            If IsConnectionAvailable() Then
                'Grabs the ACFURSD.txt file if it can
                GetGARVIDEXRsdFile()
            End If
            Dim file As String = System.Windows.Forms.Application.StartupPath & "\" & "ACFURSD.txt"
            If My.Computer.FileSystem.FileExists(file) Then
                'Check the file if it was previously downloaded
                FileOpen(4, file, OpenMode.Input)
                'Flags if the file contains the desired key for reset
                Dim readoutLine As String
                My.Settings.KeysMarkedAsInvalid = False
                Do
                    readoutLine = LineInput(4)
                    'Checks if the product key is marked as reset
                    If My.Settings.SoftwareProductKeys = readoutLine Then
                        My.Settings.KeysMarkedAsInvalid = True
                    End If
                    If EOF(4) Then
                        FileClose(4)
                        Exit Do
                    End If
                Loop
                My.Computer.FileSystem.DeleteFile(file)
                My.Settings.Save()
            End If
            If My.Settings.KeysMarkedAsInvalid Then
                'If the Product Key is marked as expired/incorrect/reset the terminate the program
                Dim msg As String = "                   Your Product Key (" & My.Settings.SoftwareProductKeys & ") Has Expired." + ControlChars.NewLine + ControlChars.NewLine + "Please contact Valdarel LLC at (555) 010-0100 to reactivate." + ControlChars.NewLine + ControlChars.NewLine
                MsgBox(msg)
                Application.Exit()
            End If
        Catch exception As Exception
        End Try
        'ACFU.txt
        'If there is a connection
        Try
            If IsConnectionAvailable() Then
                'Grabs the ACFU.txt file if it can
                GetGARVIDEXUserLevelKeyFile()
            End If
            Dim file As String = System.Windows.Forms.Application.StartupPath & "\" & "ACFU.txt"
            If My.Computer.FileSystem.FileExists(file) Then
                'Check the file if it was previously downloaded
                FileOpen(4, file, OpenMode.Input)

                Dim origContents As String
                Do
                    Dim contentsWithoutKey As String
                    origContents = LineInput(4)
                    If InStr(origContents, ",") = 0 Then
                        origContents = "Error,Error,Error"
                    End If
                    Dim keyParam() As String = origContents.Split(",")
                    Dim readoutLine As String = keyParam(0)
                    Dim UserLevel As String = keyParam(1)
                    contentsWithoutKey = keyParam(2)
                    'Checks if the product key matches and applies its user level
                    If My.Settings.SoftwareProductKeys = readoutLine Then
                        My.Settings.UserAccessLevel = UserLevel
                    End If

                    If EOF(4) Then
                        FileClose(4)
                        Exit Do
                    End If
                Loop

                My.Computer.FileSystem.DeleteFile(file)
                My.Settings.Save()
            End If
        Catch exception As Exception

        End Try

    End Sub

    Friend Sub GetGARVIDEXRsdFile()
        Try
            Dim file As String = System.Windows.Forms.Application.StartupPath & "\" & "ACFURSD.txt"
            If My.Computer.FileSystem.FileExists(file) Then
                'If the file exists delete it
                My.Computer.FileSystem.DeleteFile(file)
            End If
            My.Computer.Network.DownloadFile("http://www.valdarelllc.example/software/AccuValve Config Utility/ACFURSD.txt", file)
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub GetGARVIDEXUserLevelKeyFile()
        Try
            Dim file As String = System.Windows.Forms.Application.StartupPath & "\" & "ACFU.txt"
            If My.Computer.FileSystem.FileExists(file) Then
                'If the file exists delete it
                My.Computer.FileSystem.DeleteFile(file)
            End If

            My.Computer.Network.DownloadFile("http://www.valdarelllc.example/software/AccuValve Config Utility/ACFU.txt", file)
        Catch ex As Exception
        End Try
    End Sub

    'Parse the AVC Model Number
    Friend Sub parseAVCModelNumber(ByVal modelNumber As String)
        'AVC5/1A001A001-001-400
        Dim modelTypeNumber As String = ""
        Dim shape As String = ""
        Dim housing As String = ""
        Dim act As String = ""
        Dim valveSize As String = ""
        Dim AVC6 As String = ""
        Dim modelOptions As String = ""

        frmAVCConverter.AVC6ModelOptionsShown = modelNumber.IndexOf("AVC5") <> -1
        If modelNumber.IndexOf("AVC5") <> -1 Then
            frmAVCConverter.tbAVC6_DevModelString.Size = New Point(55, 20)
            'Enable the actuatorType and modelOptions boxes
            frmAVCConverter.cbAVC6_actuatorType.Visible = True
            frmAVCConverter.tbAVC6_ModelOptions.Visible = True
            frmAVCConverter.Label1581.Visible = True
            frmAVCConverter.Label1580.Visible = True
            modelTypeNumber = modelNumber.Substring(modelNumber.IndexOf("AVC5"), 4)
            shape = modelNumber.Substring(modelNumber.IndexOf("AVC5") + 4, 1)
            housing = modelNumber.Substring(modelNumber.IndexOf("A") + 5, 1)
            act = modelNumber.Substring(modelNumber.IndexOf("A") + 6, 1)
            valveSize = modelNumber.Substring(modelNumber.IndexOf("A") + 8, 2)
            modelOptions = modelNumber.Substring(modelNumber.LastIndexOf("-"))
            AVC6 = "AVC6" & housing & valveSize
        Else
            frmAVCConverter.tbAVC6_DevModelString.Size = New Point(165, 20)
            'Disable to actuatorType and modelOptions boxes
            frmAVCConverter.cbAVC6_actuatorType.Visible = False
            frmAVCConverter.tbAVC6_ModelOptions.Visible = False
            frmAVCConverter.Label1581.Visible = False
            frmAVCConverter.Label1580.Visible = False
            'Model Number is not AVC5
            AVC6 = modelNumber
        End If
        'Make the act a 2 digit number
        If act.IndexOf("0") < 0 And act <> "" Then 'The actuator type does not contain a 0
            act = "0" & act
        End If
        frmAVCConverter.tbAVC6_DevModelString.Text = AVC6
        If frmAVCConverter.cbAVC6_actuatorType.Items().Contains(act) = True Then
            frmAVCConverter.cbAVC6_actuatorType.SelectedItem = act
        Else
            frmAVCConverter.cbAVC6_actuatorType.Items.Add(act)
            frmAVCConverter.cbAVC6_actuatorType.SelectedItem = act
        End If

        frmAVCConverter.tbAVC6_ModelOptions.Text = modelOptions.Trim("-"c)

        'Debugging
        Console.WriteLine("Model: " + modelTypeNumber + " shape: " + shape + " housing: " + housing + " act: " + act + " valvesize: " + valveSize)
        Console.WriteLine("Model String = " + AVC6 + "-" + act + "-" + modelOptions)
        Console.WriteLine(AVC6)

    End Sub

    Friend Sub parseGARVIDEXModelNumber(ByVal modelNumber As String)
        'GARVIDEX3/1A001A001-0001
        Dim modelTypeNumber As String = ""
        Dim shape As String = ""
        Dim housing As String = ""
        Dim act As String = ""
        Dim valveSize As String = ""
        Dim GARVIDEX6 As String = ""
        Dim modelOptions As String = ""

        If modelNumber.IndexOf("GARVIDEX3") <> -1 Then
            frmGARVIDEXConverter.tbGARVIDEX6_DevModelString.Size = New Size(55, 20)
            'Enable the actuatorType and modelOptions boxes
            frmGARVIDEXConverter.cbGARVIDEX6_actuatorType.Visible = True
            frmGARVIDEXConverter.tbGARVIDEX6_ModelOptions.Visible = True
            frmGARVIDEXConverter.Label1581.Visible = True
            frmGARVIDEXConverter.Label1580.Visible = True
            modelTypeNumber = modelNumber.Substring(modelNumber.IndexOf("A"), 4)
            shape = modelNumber.Substring(modelNumber.IndexOf("A") + 3, 1)
            housing = modelNumber.Substring(modelNumber.IndexOf("A") + 4, 1)
            act = modelNumber.Substring(modelNumber.IndexOf("A") + 5, 1)
            valveSize = modelNumber.Substring(modelNumber.IndexOf("-") + 1, 2)
            modelOptions = modelNumber.Substring(modelNumber.LastIndexOf("-"))
            GARVIDEX6 = "GARVIDEX6" & housing & valveSize
        Else
            frmGARVIDEXConverter.tbGARVIDEX6_DevModelString.Size = New Size(165, 20)
            'Disable to actuatorType and modelOptions boxes
            frmGARVIDEXConverter.cbGARVIDEX6_actuatorType.Visible = False
            frmGARVIDEXConverter.tbGARVIDEX6_ModelOptions.Visible = False
            frmGARVIDEXConverter.Label1581.Visible = False
            frmGARVIDEXConverter.Label1580.Visible = False
            'Model Number is not GARVIDEX3
            GARVIDEX6 = modelNumber
        End If
        frmGARVIDEXConverter.tbGARVIDEX6_DevModelString.Text = GARVIDEX6

        'Debugging
        Console.WriteLine("Model: " + modelTypeNumber + " shape: " + shape + " housing: " + housing + " act: " + act + " valvesize: " + valveSize)
        Console.WriteLine(GARVIDEX6)

    End Sub

    Friend Function showExitMessage()
        'Create a yes/no pop-up box asking the user if he/she is sure they'd like to exit the screen
        Dim ExitMessage As String = "Are you sure you want to exit?"
        Dim Result As MsgBoxResult = MsgBox(ExitMessage, MsgBoxStyle.YesNo, "Exiting Page")
        If Result = MsgBoxResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function

    Friend Sub createAboutScreen(ByVal sender As Form)
        'Initializes the About screen
        Dim AboutScreen As New frmAbout
        sender.AddOwnedForm(AboutScreen)
        AboutScreen.ShowDialog()
    End Sub

    Friend Sub createHelpScreen(ByVal sender As Form)
        'Initializes the Help screen
        Dim HelpScreen As New frmHelp
        sender.AddOwnedForm(HelpScreen)
        HelpScreen.ShowDialog()
    End Sub

    'Controls saving the sash settings configured by the user and prevent those from being discarded when the utility
    Friend Sub viewerClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs, Optional ByVal OpenNewForm As Boolean = False)
        'Create a yes/no pop-up box verifying if the user is sure they'd like to close the screen
        'Save the the split screen changes made by the user

        If OpenNewForm Then
            AnotherFile = False
            MainMenu = False
        Else
            If showExitMessage() = True Then
                My.Settings.Save()
                'Goes to the Main Menu or the BrowseFileScreen
                '(register.vb and progRestart are used to differentiate between the two when it comes to code)

                If AnotherFile = True Then
                    frmViewer.Show()
                End If
                If MainMenu = True Then
                    frmMain.Show()
                End If
            Else
                e.Cancel = True
            End If
            AnotherFile = False
            MainMenu = False
        End If

    End Sub

    Friend Sub converterClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs, Optional ByVal OpenNewForm As Boolean = False)
        'Create a yes/no pop-up box verifying if the user is sure they'd like to close the screen
        'Save the the split screen changes made by the user

        If OpenNewForm Then
            AnotherFile = False
            MainMenu = False
        Else
            If showExitMessage() = True Then
                My.Settings.Save()

                'Goes to the Main Menu or the BrowseFileScreen
                '(register.vb and progRestart are used to differentiate between the two when it comes to code)

                If AnotherFile = True Then
                    frmConverter.Show()
                End If
                If MainMenu = True Then
                    frmMain.Show()
                End If

            Else
                e.Cancel = True
            End If
            AnotherFile = False
            MainMenu = False
        End If

    End Sub

    ''' <summary>
    ''' Displays the box for the different levels and changes the level to the value the user selects.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub changeUserLevel()
        'Box for the various levels
        Dim levelInput As String = InputBox("Enter the new user level: " & ControlChars.NewLine & ControlChars.NewLine & "Level - Description" & ControlChars.NewLine & "--------------------" & ControlChars.NewLine & ControlChars.NewLine & "-1 -  - User has the same visibility as level 0 without the ability to make any changes " & ControlChars.NewLine & ControlChars.NewLine & "0 - User has the ability to view and edit identification information only, configuration and calibration data is hidden, printing will only show the identification information." & ControlChars.NewLine & ControlChars.NewLine & "1 - User has ""superuser"" access with full ability to see all parameters, change all parameters, and print all parameters" & ControlChars.NewLine & ControlChars.NewLine & "2 - User can view all parameters, print all parameters, and change nothing except the file name." & ControlChars.NewLine & ControlChars.NewLine & "WARNING! If the user level is changed to 0, the option to change it will disappear. You will have to restart the program to regain higher level access.", "User Level", My.Settings.UserAccessLevel)
        'Checks for empty input
        If levelInput = "" Then
            Return
        End If
        My.Settings.UserAccessLevel = Val(levelInput)
        'Saves the configurations
        My.Settings.Save()
    End Sub

    'Enables the textboxes for the desired levels.
    'THE ORDER OF THE TABS MUST BE CORRECT AND THEY SHOULD HAVE A TABINDEX () SET PROPERLY
    Friend Sub enableBoxes(ByVal sender As Form)


        Select Case sender.Name
            Case "frmAVCConverter"
                enableAVCConverterBoxes()

            Case "frmGARVIDEXConverter"
                enableGARVIDEXConverterBoxes()
                Return

            Case "frmAVCViewer"
                enableAVCViewerBoxes()
                Return

            Case "frmGARVIDEXViewer"
                enableGARVIDEXViewerBoxes()
                Return

        End Select

    End Sub

    'Enable Boxes - Converter
    Private Sub enableAVCConverterBoxes()
        Select Case My.Settings.UserAccessLevel
            Case 1
                oneLevelAVCConverterInit()
                Exit Select
            Case 2
                twoLevelAVCConverterInit()
                Exit Select
        End Select
        Console.WriteLine(My.Settings.UserAccessLevel)
    End Sub

    Private Sub oneLevelAVCConverterInit()
        'Makes all the boxes editable for level 1
        For Each List As List(Of Control) In Control_Lists.AVC6ConverterMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = False

                Else
                    TextBox.Enabled = True
                End If
            Next
        Next

        'Visible = True rather than Show(): Mono's TabControl leaves a page shown that way drawn over the selected page
        frmAVCConverter.tpAVC5_LFEC.Visible = True
        frmAVCConverter.tpAVC6_LFEC.Visible = True
        frmAVCConverter.tpAVC5_EPI.Visible = True
        frmAVCConverter.tpAVC6_EPI.Visible = True
    End Sub

    Private Sub twoLevelAVCConverterInit()
        'Sets the boxes to uneditable for level 2
        For Each List As List(Of Control) In Control_Lists.AVC6ConverterMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = True

                Else
                    TextBox.Enabled = False
                End If
            Next
        Next

        frmAVCConverter.tpAVC5_LFEC.Hide()
        frmAVCConverter.tpAVC6_LFEC.Hide()
        frmAVCConverter.tpAVC5_EPI.Hide()
        frmAVCConverter.tpAVC6_EPI.Hide()
    End Sub


    'Enable Boxes - Converter
    Private Sub enableGARVIDEXConverterBoxes()
        Select Case My.Settings.UserAccessLevel
            Case 1
                oneLevelGARVIDEXConverterInit()
                Exit Select
            Case 2
                twoLevelGARVIDEXConverterInit()
                Exit Select
        End Select
    End Sub

    Private Sub oneLevelGARVIDEXConverterInit()
        'Makes all the boxes editable for level 1
        For Each List As List(Of Control) In Control_Lists.GARVIDEX6ConverterMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = False

                Else
                    TextBox.Enabled = True
                End If
            Next
        Next
        'Needed because the other tabs will not initiate if they are hidden
        'Visible = True rather than Show(): Mono's TabControl leaves a page shown that way drawn over the selected page
        frmGARVIDEXConverter.tpGARVIDEX3_LFEC.Visible = True
        frmGARVIDEXConverter.tpGARVIDEX6_LFEC.Visible = True

    End Sub

    Private Sub twoLevelGARVIDEXConverterInit()
        'Sets the boxes to uneditable for level 2
        For Each List As List(Of Control) In Control_Lists.GARVIDEX6ConverterMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = True

                Else
                    TextBox.Enabled = False
                End If
            Next
        Next

        'Needed because the other tabs will not initiate if they are hidden
        frmGARVIDEXConverter.tpGARVIDEX3_LFEC.Hide()
        frmGARVIDEXConverter.tpGARVIDEX6_LFEC.Hide()

    End Sub

    'Enable Boxes - Viewer
    Private Sub enableAVCViewerBoxes()
        Select Case My.Settings.UserAccessLevel
            Case 1
                oneLevelAVCViewerInit()
                Exit Select
            Case 2
                twoLevelAVCViewerInit()
                Exit Select
        End Select
    End Sub

    Private Sub oneLevelAVCViewerInit()
        'Makes all the boxes editable for level 1
        For Each List As List(Of Control) In Control_Lists.AVC6ViewerMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = False

                Else
                    TextBox.Enabled = True
                End If
            Next
        Next
        frmAVCViewer.btnCreateOutputFile.Visible = True

        'Needed because the other tabs will not initiate if they are hidden
        'Visible = True rather than Show(): Mono's TabControl leaves a page shown that way drawn over the selected page
        frmAVCConverter.tpAVC5_LFEC.Visible = True
        frmAVCConverter.tpAVC6_LFEC.Visible = True
        frmAVCConverter.tpAVC5_EPI.Visible = True
        frmAVCConverter.tpAVC6_EPI.Visible = True
    End Sub

    Private Sub twoLevelAVCViewerInit()
        'Sets the boxes to uneditable for level 2
        For Each List As List(Of Control) In Control_Lists.AVC6ViewerMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = True

                Else
                    TextBox.Enabled = False
                End If
            Next
        Next
        frmAVCViewer.btnCreateOutputFile.Visible = False
        frmAVCConverter.tpAVC5_LFEC.Hide()
        frmAVCConverter.tpAVC6_LFEC.Hide()
        frmAVCConverter.tpAVC5_EPI.Hide()
        frmAVCConverter.tpAVC6_EPI.Hide()
    End Sub

    'Enable Boxes - Viewer
    Private Sub enableGARVIDEXViewerBoxes()
        Select Case My.Settings.UserAccessLevel
            Case 1
                oneLevelGARVIDEXViewerInit()


            Case 2
                twoLevelGARVIDEXViewerInit()

        End Select
    End Sub

    Private Sub oneLevelGARVIDEXViewerInit()
        'Makes all the boxes editable for level 1
        For Each List As List(Of Control) In Control_Lists.GARVIDEX6ViewerMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = False

                Else
                    TextBox.Enabled = True
                End If
            Next
        Next

        frmGARVIDEXViewer.btnCreateOutputFile.Visible = True

        'Needed because the other tabs will not initiate if they are hidden
        'Visible = True rather than Show(): Mono's TabControl leaves a page shown that way drawn over the selected page
        frmGARVIDEXConverter.tpGARVIDEX3_LFEC.Visible = True
        frmGARVIDEXConverter.tpGARVIDEX6_LFEC.Visible = True
    End Sub

    Private Sub twoLevelGARVIDEXViewerInit()
        'Sets the boxes to uneditable for level 2
        For Each List As List(Of Control) In Control_Lists.GARVIDEX6ViewerMasterList
            For Each TextBox As Control In List
                If TextBox.GetType Is GetType(TextBox) Then
                    CType(TextBox, TextBox).ReadOnly = True

                Else
                    TextBox.Enabled = False
                End If
            Next
        Next
        frmGARVIDEXViewer.btnCreateOutputFile.Visible = False
        frmGARVIDEXConverter.tpGARVIDEX3_LFEC.Hide()
        frmGARVIDEXConverter.tpGARVIDEX6_LFEC.Hide()
    End Sub

    Friend Sub activateCheckOptions(sender As Form)
        checkboxULCheck(sender.Name)
    End Sub

    ''' <summary>
    ''' This is used to check the Encrypt output file checkbox. Depending on the user level selected
    ''' the checkbox may be disabled and/or hidden.
    ''' </summary>
    ''' <param name="formName">The form to be checked</param>
    ''' <remarks></remarks>
    Private Sub checkboxULCheck(formName As String)
        Select Case formName

            'Each form contains an encrypt checkbox
            Case "frmAVCConverter"
                Select Case My.Settings.UserAccessLevel
                    'If the program is set to level 1 the box will be checked, visible and enabled
                    Case 1
                        frmAVCConverter.cbEncryptOutputFile.Checked = True
                        frmAVCConverter.cbEncryptOutputFile.Enabled = True
                        frmAVCConverter.cbEncryptOutputFile.Visible = True
                        'If the program is set to level 2 the box will be checked, but disabled and hidden
                    Case 2
                        frmAVCConverter.cbEncryptOutputFile.Checked = True
                        frmAVCConverter.cbEncryptOutputFile.Enabled = False
                        frmAVCConverter.cbEncryptOutputFile.Visible = False
                End Select

            Case "frmGARVIDEXConverter"
                Select Case My.Settings.UserAccessLevel
                    Case 1
                        frmGARVIDEXConverter.cbEncryptOutputFile.Checked = True
                        frmGARVIDEXConverter.cbEncryptOutputFile.Enabled = True
                        frmGARVIDEXConverter.cbEncryptOutputFile.Visible = True
                    Case 2
                        frmGARVIDEXConverter.cbEncryptOutputFile.Checked = True
                        frmGARVIDEXConverter.cbEncryptOutputFile.Enabled = False
                        frmGARVIDEXConverter.cbEncryptOutputFile.Visible = False
                End Select

            Case "frmAVCViewer"
                Select Case My.Settings.UserAccessLevel
                    Case 1
                        frmAVCViewer.cbEncryptOutputFile.Checked = True
                        frmAVCViewer.cbEncryptOutputFile.Enabled = True
                        frmAVCViewer.cbEncryptOutputFile.Visible = True
                    Case 2
                        frmAVCViewer.cbEncryptOutputFile.Checked = True
                        frmAVCViewer.cbEncryptOutputFile.Enabled = False
                        frmAVCViewer.cbEncryptOutputFile.Visible = False
                End Select

            Case "frmGARVIDEXViewer"
                Select Case My.Settings.UserAccessLevel
                    Case 1
                        frmGARVIDEXViewer.cbEncryptOutputFile.Checked = True
                        frmGARVIDEXViewer.cbEncryptOutputFile.Enabled = True
                        frmGARVIDEXViewer.cbEncryptOutputFile.Visible = True
                    Case 2
                        frmGARVIDEXViewer.cbEncryptOutputFile.Checked = True
                        frmGARVIDEXViewer.cbEncryptOutputFile.Enabled = False
                        frmGARVIDEXViewer.cbEncryptOutputFile.Visible = False
                End Select
        End Select
    End Sub

    Friend Sub restartOnClose(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Dim ExitMessage As String = "The program will close. Would you like to examine another file?"
        Dim Result As MsgBoxResult = MsgBox(ExitMessage, MsgBoxStyle.YesNoCancel, "Exiting Program")

        If Result = MsgBoxResult.Yes Then
            progRestart = True
            System.Windows.Forms.Application.Restart()

        ElseIf Result = MsgBoxResult.No Then
            Return

        ElseIf Result = MsgBoxResult.Cancel Then
            e.Cancel = True

        End If
    End Sub

    Friend Function ConvertToLinearUiUnits(ByVal originalText As String)
        Select Case My.Settings.LinearUiUnits
            Case "Inch"
                Return Format(Val(originalText) * 12, "#.0")
            Case Else

        End Select

        Return originalText
    End Function

    Friend Function ConvertToLinearDeviceUnits(ByVal originalText As String)
        Select Case My.Settings.LinearUiUnits
            Case "Inch"
                Return CStr(Val(originalText) / 12)

            Case Else

        End Select

        Return originalText
    End Function

    Friend Sub setSashUnits(owner As Form)
        If owner.Name = "frmAVCConverter" Then
            For Each labelItem In Control_Lists.AVCConverterUnitLabels
                Select Case My.Settings.LinearUiUnits
                    Case "Inch"
                        labelItem.Text = "in."
                    Case "Meter"
                        labelItem.Text = "m"
                End Select
            Next
        ElseIf owner.Name = "frmAVCViewer" Then
            For Each labelItem In Control_Lists.AVCViewerUnitLabels
                Select Case My.Settings.LinearUiUnits
                    Case "Inch"
                        labelItem.Text = "in."
                End Select
            Next
        End If
    End Sub

    Friend Sub convertToUiUnits(owner As Form)
        Select Case owner.Name

            Case "frmAVCConverter"
                For Each txtboxItem In Control_Lists.AVCConverterLinearTextBoxes
                    txtboxItem.Text = ConvertToLinearUiUnits(txtboxItem.Text)
                Next

            Case "frmAVCViewer"
                For Each txtboxItem In Control_Lists.AVCViewerLinearTextBoxes
                    txtboxItem.Text = ConvertToLinearUiUnits(txtboxItem.Text)
                Next
        End Select
    End Sub

    Friend Sub convertToDeviceUnits(owner As Form)
        Select Case owner.Name
            Case "frmAVCConverter"
                For Each txtboxItem In Control_Lists.AVCConverterLinearTextBoxes
                    txtboxItem.Text = ConvertToLinearDeviceUnits(txtboxItem.Text)
                Next

            Case "frmAVCViewer"
                For Each txtboxItem In Control_Lists.AVCViewerLinearTextBoxes
                    txtboxItem.Text = ConvertToLinearDeviceUnits(txtboxItem.Text)
                Next
        End Select
    End Sub

    ' Converts from a Date() to Epoch Format
    Public Function DateTimeToUnixTimestamp(ByVal _DateTime As DateTime) As Long
        ' Gets the Unix Timestamp based on Date
        Dim _UnixEpochStart As New DateTime(1970, 1, 1, 0, 0, 0)
        Dim _TimeDiff As TimeSpan = _DateTime.Subtract(_UnixEpochStart)
        Return Fix(_TimeDiff.TotalSeconds)
    End Function

    ' Converts from Epoch Format to a Date()
    Public Function UnixTimestampToDateTime(ByVal _UnixTimeStamp As Long) As DateTime
        ' Gets the DateTime based on GMT timezone
        Dim _Date As New DateTime(1970, 1, 1, 0, 0, 0)
        Return _Date.AddSeconds(_UnixTimeStamp)
    End Function

    Friend Function convertCfmToUiUnits(ByVal Xu)

        Xu = Format(Val(Xu), "#0")

        Return Xu
    End Function

    Friend Function convertFpmToUiVelUnits(ByVal Xu)

        Xu = Format(Val(Xu), "#0")

        Return Xu
    End Function
End Module
