Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Threading
Imports System.Reflection
Imports System.Management
Imports System.Drawing.Imaging
Imports System.Data.OleDb
Imports NationalInstruments
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports System.Media
Partial Module Mod3_PublicFunctions
    ''' <summary>
    ''' Sends a saved configuration to the device one line at a time. The file is read through VB
    ''' file number 2. Each line is unscrambled when encryption is on, checked, cut down to a
    ''' command key, passed to frmCommunications.PollData, and then waited on until the reply
    ''' matches. The first line must carry a version that fits DeviceType. After the last line, the
    ''' serial number is compared, flash is updated when allowed, and success is reported.
    ''' </summary>
    Public Sub LoadAVC6File(ByVal OpenFileName As String)

        ' Polling stays off while the file is sent and is switched back on by the exits that
        ' restore state.
        PollForData = False
        Dim IsFirstLine As Boolean = True
        Dim s As String, s1 As String
        ' The caller's SleepX is kept in i so exits can put it back after the loader sets its own
        ' 100 ms pause.
        Dim i As Integer = SleepX
        Dim cmd As String
        Dim TimerStart As Date
        Dim TimerDiff As Object
        Dim PollResponse As Object
        cmd = ""

        ' File number 2 is shared across the program, and every Exit Sub below closes it before
        ' returning.
        FileOpen(2, OpenFileName, OpenMode.Input)
        frmSaveLoadConfigurationFile.UseWaitCursor = True

        If True Then

            SleepX = 100
            ' 70 steps is the default. The version check on the first line changes it to 30 for
            ' some device types.
            frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 70
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0

            Do
                s1 = LineInput(2)

                ' With encryption on, a line that still contains "version=" in plain text means
                ' the file was saved without encryption, so the load stops before anything is
                ' sent.
                If UseFileEncryption = True Then
                    'if the file is from a version of Insight prior to this file encryption upgrade, need to stop the import
                    If InStr(s1, "version=") <> 0 Then
                        FileClose(2)
                        openMessageForm("Improper File Configuration", PublicMessageOptions.EXCLAMATION, "File Error")
                        SleepX = i
                        frmSaveLoadConfigurationFile.Close()
                        frmSaveLoadConfigurationFile.UseWaitCursor = False
                        Exit Sub
                    Else
                        s = Unscramble(s1)
                    End If
                Else
                    s = s1
                End If

                ' Every line is searched, but only the first must contain "version". A first line
                ' without it ends the load with polling switched back on.
                Dim iCheck As Integer = s.IndexOf("version")
                If IsFirstLine = True And iCheck = -1 Then
                    FileClose(2)
                    openMessageForm("Improper File Configuration", PublicMessageOptions.EXCLAMATION, "File Error")
                    SleepX = i
                    frmSaveLoadConfigurationFile.Close()
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    PollForData = True
                    Exit Sub
                End If

                ' A first line containing "v9" skips these checks and is accepted for any device
                ' type. Otherwise "v8.0." and "v5" are rejected with their own messages, and each
                ' other version string is accepted only together with the DeviceType tested beside
                ' it. InStr returns a position, and And with the Boolean comparison is nonzero
                ' only when both hold.
                If IsFirstLine = True And InStr(s, "v9") = 0 Then
                    If InStr(s, "v8.0.") > 0 Then
                        FileClose(2)
                        openMessageForm("Invalid configuration file. You are attempting to use a configuration file intended for the GARVIDEX3000 Transmitter.", PublicMessageOptions.CRITICAL, "Invalid File")
                        Exit Sub
                    ElseIf InStr(s, "v8.1.") And DeviceType = "GARVIDEX" Then
                        frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 30
                        IsFirstLine = False
                    ElseIf InStr(s, "v10") And DeviceType = "AVC4000" Then
                        frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 70
                        IsFirstLine = False
                    ElseIf InStr(s, "v11") And DeviceType = "GARVIDEX4000" Then
                        frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 30
                        IsFirstLine = False
                    ElseIf InStr(s, "v13") And DeviceType = "AVC2000" Then
                        frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 30
                        IsFirstLine = False

                        'Invalid file
                    ElseIf InStr(s, "v5") > 0 Then
                        FileClose(2)
                        openMessageForm("Invalid configuration file. You are attempting to use a configuration file intended for the AVC5000.", PublicMessageOptions.CRITICAL, "Invalid File")
                        Exit Sub
                    Else
                        FileClose(2)
                        openMessageForm("Invalid configuration file.", PublicMessageOptions.CRITICAL, "Invalid File")

                        Exit Sub
                    End If
                Else
                    'end of first line processing
                    IsFirstLine = False
                End If

                ' The key is everything up to and including the first "=", with spaces removed.
                ' IndexOf is zero-based and Mid one-based, so the +1 lets the loop reach the "="
                ' itself. For "aoCfg = 1,2", IndexOf gives 6, j runs 1 to 7, and cmd becomes
                ' "aoCfg=". A line with no "=" gives an empty key because the loop runs 1 To 0.
                cmd = ""
                For j As Integer = 1 To s.IndexOf("=") + 1
                    If Mid(s, j, 1) = " " Then
                    Else
                        cmd = cmd & Mid(s, j, 1)
                    End If
                Next

                TimerStart = Now

                'Avoid timeout issues caused by rewriting flash during LoadAVC6File by skipping this command.
                If InStr(s, "flshCnt=") Then
                    s = "eSn="
                    cmd = "eSn="
                End If

                'avoid error while using configuration file of an older version that includes a ble configuration, which would be caused by an old config file attempting to configure BLE settings that have changed or become invalid since the file was saved
                'GARVIDEX prior to v8  --  GARVIDEX v8  --  GARVIDEX v9   --  GARVIDEX 9+   --  GARVIDEX BLE introduced
                'AVC v4.7.14      --  AVC v4.10.0 (AVC v5) -- AVC 11.0+ -- AVC BLE introduced
                If InStr(s, "bleConfig1=") Then
                    s = "eSn="
                    cmd = "eSn="
                End If
                ' Any line whose key contains "version" is sent as the fixed pair "version=" and
                ' "version=1", so the file's own version text is never passed to PollData.
                If InStr(cmd, "version") Then
                    cmd = "version="
                    s = "version=1"
                End If

                PollResponse = frmCommunications.PollData(cmd, s)

                'give device time to write to flash, also insures that configs are set in the correct order
                WaitTicker(10)

                ' ResponceString holds the reply for the wait loop below.
                ResponceString = PollResponse

                ' An unknown-key or ERROR reply is shown to the user and, when LogRxErrors is set,
                ' written with the command to file number 3, which must already be open. The load
                ' still carries on with the next line.
                If InStr(PollResponse, "Unknown Command/Key") Or PollResponse = "ERROR" Then
                    openMessageForm(PollResponse, PublicMessageOptions.CRITICAL, PollResponse)
                    If LogRxErrors = True Then
                        PrintLine(3, TimeOfDay & "_" & "Command: " & s + "Response: " & PollResponse)
                    End If
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, PollResponse)
                End If

                ' Thread.Sleep takes milliseconds, so with SleepX at 100 each line adds a fixed
                ' pause of 0.1 s.
                System.Threading.Thread.Sleep(SleepX)
                Dim DataInString As Boolean = False
                TimerStart = Now
                ' The loop ends once ResponceString contains the key or equals the sent line.
                ' DateDiff counts whole seconds, so with TotalWaitSeconds at 5 the timeout fires
                ' only once the difference reaches 6. A timeout stops the load, and lines already
                ' sent are not undone here.
                Do Until DataInString = True
                    If InStr(ResponceString, cmd) Then DataInString = True
                    If ResponceString = s Then DataInString = True
                    TimerDiff = DateDiff(DateInterval.Second, TimerStart, Now)
                    If TimerDiff > TotalWaitSeconds Then
                        Dim Response As String = ResponceString
                        openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", PublicMessageOptions.CRITICAL, "")
                        FileClose(2)
                        TimerDiff = 0
                        SleepX = i
                        frmSaveLoadConfigurationFile.UseWaitCursor = False
                        PollForData = True
                        Exit Sub
                    End If

                Loop
                ' Each of the three bars steps once per line and stops at its Maximum, so a file
                ' longer than the maximum simply leaves the bars full.
                If frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum Then
                    frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
                End If
                If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                    frmAVC_System.DiskProgressBar.PerformStep()
                End If
                If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                    frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                End If

                ' End of file is tested after the line is handled, so the last line is sent before
                ' this block runs. This block is the normal way out of the loop.
                If EOF(2) = True Then
                    FileClose(2)

                    ' The serial number is read before and after eSn(), and only a change leads to
                    ' a flash write. That write is refused once Val(FlashCount) reaches 9999 and
                    ' needs an open serial port or OffLineMode. The current time as a Unix
                    ' timestamp goes into v1 before Write_mfrDate and Write_flshWrite are called.
                    Dim temp As String = ElecSerialNumber
                    eSn()
                    If Not String.Equals(temp, ElecSerialNumber) Then
                        If Val(FlashCount) < 9999 Then
                            If (frmCommunications.SerialPort1.IsOpen = True) Or (OffLineMode = True) Then
                                Dim unixTimestamp As Long = DateTimeToUnixTimestamp(Now)
                                v1 = unixTimestamp.ToString
                                Write_mfrDate()
                                Write_flshWrite()
                                flDirty()
                                openMessageForm("Flash Updated")
                            Else
                                openMessageForm("Communications Error")
                            End If
                        Else
                            openMessageForm("The Number Of Transmitter Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                        End If
                    End If
                    TimerDiff = 0
                    ' InStr matches every device type whose name contains "AVC", not just one
                    ' exact name.
                    If InStr(DeviceType, "AVC") Then
                        AVC5QueryAllCalls()
                        WaitTicker(100)
                    End If
                    ' The Configuration Loaded message is held back while frmAVC_Main.isCloning is
                    ' set.
                    If frmAVC_Main.isCloning = False Then openMessageForm("Configuration Loaded")
                    frmSaveLoadConfigurationFile.Close()
                    TimerDiff = 0
                    SleepX = i
                    PollForData = True
                    Exit Sub
                End If

            Loop

        End If

        AutopollEnable = False
        SleepX = i
        frmSaveLoadConfigurationFile.UseWaitCursor = False
        PollForData = True
    End Sub

    ''' <summary>
    ''' Returns True only when a request to a fixed public web address gets a response without an
    ''' exception. Any failure gives False, including HTTP error statuses, which WebRequest raises
    ''' as exceptions. The response is closed at once so the connection is not held open.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        ' Initialize the request and response.
        Dim netRequest As Net.WebRequest
        Dim netResponse As Net.WebResponse
        Dim TestURI As New System.Uri("http://www.google.com")
        ' Create the web request.
        netRequest = Net.WebRequest.Create(TestURI)
        Try
            ' Get response.
            netResponse = netRequest.GetResponse
            ' Close the response to free resources.
            netResponse.Close()
            netResponse = Nothing
            Return True
        Catch ex As Exception
            netResponse = Nothing
            netRequest = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The old local copy is deleted before the download, so a failed download leaves no file at
    ''' that path. Errors appear only in debug mode, as two message boxes.
    ''' </summary>
    Public Sub GetGARVIDEXRsdFile()
        Try
            Dim fileStr As String = Application.StartupPath & "\AVTRSD.txt"
            Dim Exists As Boolean

            Exists = My.Computer.FileSystem.FileExists(fileStr)

            'if file exists, delete
            If Exists = True Then
                My.Computer.FileSystem.DeleteFile(fileStr)
            End If

            My.Computer.Network.DownloadFile("http://downloads.example/software/AVTRSD.txt", fileStr)

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same delete-then-download order, but every error is dropped silently, so a caller learns of
    ''' failure only by checking whether the file exists.
    ''' </summary>
    Public Sub GetGARVIDEXUserLevelKeyFile()
        Try
            Dim fileStr As String = Application.StartupPath & "\AVTULK.txt"
            If My.Computer.FileSystem.FileExists(fileStr) Then
                My.Computer.FileSystem.DeleteFile(fileStr)
            End If
            My.Computer.Network.DownloadFile("http://downloads.example/software/AVTULK.txt", fileStr)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Appends each board's serial number to sMBserial through late-bound WMI. The string is added
    ''' to and never cleared here. With two boards a comma follows each serial, giving "A,B,", while
    ''' a single board gets no comma.
    ''' </summary>
    Sub GetComputerMotherdoardSn()
        Dim MBs As Object = Nothing
        Dim objWMI As Object = GetObject("WinMgmts:")
        MBs = objWMI.InstancesOf("Win32_BaseBoard")
        For Each MB In MBs
            sMBserial += MB.SerialNumber
            If MBs.count > 1 Then sMBserial += ","
        Next
        Dim infoStr As String = String.Empty
        Dim baseBoardQuery As New SelectQuery("Win32_BaseBoard")

        Dim baseBoardSearch As New ManagementObjectSearcher(baseBoardQuery)
        Try

            For Each baseBoard As ManagementObject In baseBoardSearch.Get()
                infoStr &= "SN =   " & CType(baseBoard("SerialNumber"), String) & vbCrLf
                infoStr &= "Mfg =  " & CType(baseBoard("Manufacturer"), String) & vbCrLf
                infoStr &= "Prod = " & CType(baseBoard("Product"), String)
            Next

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Val turns the text into a number, and the threshold 8.001 × 10^9 equals 8001000000, so
    ''' "8001000000" passes and "8000999999" does not. Non-numeric text gives 0 and fails. The
    ''' function has no declared type, so the Boolean comes back as Object.
    ''' </summary>
    Public Function GARVIDEXFirmwareTest()
        If Val(FirmwareLevelTest) >= 8.001 * (10 ^ 9) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Offsets ParentLocation by 50 pixels right and 50 down.
    ''' </summary>
    Public Function GetRelativePosition() As System.Drawing.Point
        Dim newPoint As New System.Drawing.Point(ParentLocation.X + 50, ParentLocation.Y + 50)
        Return newPoint
    End Function

    ''' <summary>
    ''' The value is capped at full scale, then mapped linearly onto the range named by outputUnits.
    ''' For 4-20mA with value 50 and full scale 100, 4 + 50 / 100 × 16 gives 12.00 mA. A value of
    ''' 150 is capped at 100 and gives 20.00 mA. Values below zero are not raised, so -10 gives 2.40
    ''' mA. Unknown units return an empty string.
    ''' </summary>
    Public Function CalcActiveOutput(outputValue, outputFullScale, outputUnits) As String
        Dim modValue As Double
        Dim returnStr As String = ""
        If Val(outputValue) > Val(outputFullScale) Then
            modValue = Val(outputFullScale)
        Else
            modValue = Val(outputValue)
        End If

        Select Case outputUnits
            Case "0-20mA" : returnStr = Format(Val(modValue) / Val(outputFullScale) * 20, "#0.00") & " mA"
            Case "4-20mA" : returnStr = Format(4 + Val(modValue) / Val(outputFullScale) * 16, "#0.00") & " mA"
            Case "0-5VDC" : returnStr = Format(Val(modValue) / Val(outputFullScale) * 5, "#0.00") & " VDC"
            Case "1-5VDC" : returnStr = Format(1 + Val(modValue) / Val(outputFullScale) * 4, "#0.00") & " VDC"
            Case "0-10VDC" : returnStr = Format(Val(modValue) / Val(outputFullScale) * 10, "#0.00") & " VDC"
            Case "2-10VDC" : returnStr = Format(2 + Val(modValue) / Val(outputFullScale) * 8, "#0.00") & " VDC"

            Case Else
                If DebugModeFlag = True Then
                    MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Critical, "OOPS! Something went wrong")
                End If
        End Select

        Return returnStr
    End Function

    ''' <summary>
    ''' Builds and shows a modal frmQuestionBox and returns its QuestionBoxResponse. buttons holds
    ''' one to four labels, and Nothing means PublicMessageOptions.OKONLY.
    ''' </summary>
    Function openMessageForm(message As String, Optional buttons As String() = Nothing, Optional title As String = "")

        If buttons Is Nothing Then
            buttons = PublicMessageOptions.OKONLY
        End If

        Dim newMessageForm As New frmQuestionBox
        newMessageForm.lblQuestionBoxQuestion.Text = message
        ' An icon keyword in the first slot shows the matching image, and that slot then becomes
        ' an OK button label.
        Select Case buttons(0)
            Case "CRITICAL"
                newMessageForm.PictureBox1.Visible = True
                newMessageForm.PictureBox1.Image = My.Resources.MessageBoxCritical
                buttons(0) = "OK"
            Case "EXCLAMATION"
                newMessageForm.PictureBox1.Visible = True
                newMessageForm.PictureBox1.Image = My.Resources.MessageBoxExclamation
                buttons(0) = "OK"
            Case "INFORMATION"
                newMessageForm.PictureBox1.Visible = True
                newMessageForm.PictureBox1.Image = My.Resources.MessageBoxInfo
                buttons(0) = "OK"
        End Select

        ' With fewer than four labels, the buttons used are moved onto the locations of the
        ' higher-numbered ones and the unused buttons are removed from the form. With two labels,
        ' button 1 takes button 3's place and button 2 takes button 4's. With four, all stay and
        ' buttons 2 to 4 are made visible. An array longer than four matches no Case.
        Select Case buttons.Length - 1
            Case 0
                newMessageForm.btn1QuestionBox.Text = buttons(0)

                newMessageForm.btn1QuestionBox.Location = newMessageForm.btn4QuestionBox.Location
                newMessageForm.Controls.Remove(newMessageForm.btn2QuestionBox)
                newMessageForm.Controls.Remove(newMessageForm.btn3QuestionBox)
                newMessageForm.Controls.Remove(newMessageForm.btn4QuestionBox)
            Case 1
                newMessageForm.btn1QuestionBox.Text = buttons(0)
                newMessageForm.btn2QuestionBox.Text = buttons(1)

                newMessageForm.btn1QuestionBox.Location = newMessageForm.btn3QuestionBox.Location
                newMessageForm.btn2QuestionBox.Location = newMessageForm.btn4QuestionBox.Location
                newMessageForm.Controls.Remove(newMessageForm.btn3QuestionBox)
                newMessageForm.Controls.Remove(newMessageForm.btn4QuestionBox)
            Case 2
                newMessageForm.btn1QuestionBox.Text = buttons(0)
                newMessageForm.btn2QuestionBox.Text = buttons(1)
                newMessageForm.btn3QuestionBox.Text = buttons(2)

                newMessageForm.btn1QuestionBox.Location = newMessageForm.btn2QuestionBox.Location
                newMessageForm.btn2QuestionBox.Location = newMessageForm.btn3QuestionBox.Location
                newMessageForm.btn3QuestionBox.Location = newMessageForm.btn4QuestionBox.Location
                newMessageForm.Controls.Remove(newMessageForm.btn4QuestionBox)

            Case 3
                newMessageForm.btn1QuestionBox.Text = buttons(0)
                newMessageForm.btn2QuestionBox.Text = buttons(1)
                newMessageForm.btn3QuestionBox.Text = buttons(2)
                newMessageForm.btn4QuestionBox.Text = buttons(3)
                newMessageForm.btn2QuestionBox.Visible = True
                newMessageForm.btn3QuestionBox.Visible = True
                newMessageForm.btn4QuestionBox.Visible = True
        End Select

        newMessageForm.Text = title
        ' Mono keeps the bottom-anchored buttons in place in a form that sizes itself, so the form
        ' keeps the width the message gave it and stops sizing itself before its height is set.
        Dim messageWidth As Integer = newMessageForm.Width
        newMessageForm.AutoSize = False
        ' The height is the label height plus 100 pixels, leaving room below the message text.
        newMessageForm.Size = New Size(messageWidth, newMessageForm.lblQuestionBoxQuestion.Height + 100)
        newMessageForm.StartPosition = FormStartPosition.CenterScreen
        newMessageForm.Icon = Nothing
        newMessageForm.ShowDialog()
        newMessageForm.Dispose()
        ' The result is read from the form object after ShowDialog returns. With no declared
        ' return type, it comes back as Object.
        Return newMessageForm.QuestionBoxResponse

    End Function

    ''' <summary>
    ''' Writes a zip embedded in the program's resources to the desktop while polling is paused.
    ''' Slashes in the short date become hyphens because "/" cannot appear in a Windows file name.
    ''' The False argument makes WriteAllBytes overwrite a file of the same name. A write error is
    ''' shown in a message box.
    ''' </summary>
    Friend Sub saveGenericAVTandAVC6000FilesToDesktop()
        PollForData = False
        Dim file_name As String = "AVC6 and GARVIDEX6 Generic Configuration Files " & System.DateTime.Now.Date.ToShortDateString.Replace("/", "-") & ".zip"

        Try
            My.Computer.FileSystem.WriteAllBytes(System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, file_name), My.Resources.May_1_2019___Updated_AVC6_and_GARVIDEX6_Default_Files, False)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        openMessageForm("Generic Configuration Files saved to your desktop")
        PollForData = True
    End Sub

End Module
