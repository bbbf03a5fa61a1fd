' Saves the controller's configuration to a file. The controller is asked to dump its settings
' over the communications link, and the returned lines are written out either as plain text or
' passed through Scramble. Both save routines follow the same order: store and pause autopolling
' and SleepX, pick the target file name, set DataDumpInProgress while PollData runs, wait up to
' ten seconds in WaitTicker, check each returned line, write to file number 1, then restore
' autopoll and SleepX. The first routine reads one reply from ddString, split on carriage returns,
' and can repeat the dump. The second runs two dumps back to back, reads each reply from
' saveArray, and only logs bad lines.
Imports System.IO
Imports LanteZo.Mod1_AVCPublicVars
Imports LanteZo.Mod1_PublicVars
Imports LanteZo.Mod3_PublicFunctions
Imports BLE
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms


Partial Module Mod8_AVCPublicFunctions
    'all public constants should be declared in PublicVars
    Public ControllerUnits(10)

    Public QuestionBoxResponse As String

    Public StartupDirectory As String

    ''' <summary>
    ''' Thirteen slots, indices 0 to 12, because a VB array bound gives the upper index, not the
    ''' count.
    ''' </summary>
    Dim VelAvgPt(12) As Integer
    Dim VelAvgPtHigh As Integer
    Dim VelAvgPtLow As Integer
    Public VelAvg As Integer
    Dim VelAvgPtTotal As Integer
    Public VolumeAlarmColor As Integer
    Public VelocityAlarmColor As Integer
    Public SashAlarmColor As Integer

    Public ControllerSerialNumber As String
    ''' <summary>
    ''' When True, both save routines show no save dialog and write to UpdateControllerFilename
    ''' instead.
    ''' </summary>
    Public PwUpdateController As Boolean
    Public UpdateControllerFilename As String

    Public LastCheckForUpdate As String
    Public LastCheckForUpdateNumOFDays As Object

    Public PollForDataCompleted As Boolean = True

    Public VersionCount As String = "001"

    Public TestVersionNumber As Boolean = False
    Public SuperUser As Boolean = False

    Public PrintAllPages As Boolean = False

    Public FlashSystemFirmware As Boolean = False
    Public SkipFunction As Integer = 0 '0 nothing 1 flash
    Public TestForKeyBypass As Boolean = False
    Public FirmwareUpdateMessage As Boolean = False

    Private v20 As Object = ""
    Private v21 As Object = ""
    Private v22 As Object = ""
    Private v23 As Object = ""
    Private v24 As Object = ""
    Private v25 As Object = ""
    Private v26 As Object = ""
    Private v27 As Object = ""
    Private v28 As Object = ""
    Private v29 As Object = ""
    Private v30 As Object = ""
    Private InitialDataString As Object = ""
    Private ReturnValue As Object = ""
    Private ParmDesc As Object = ""


    ''' <summary>
    ''' Saves using a single "dataDump" request. It returns early, with autopoll and SleepX
    ''' restored, when the dialog is cancelled or the name is empty. If DeviceAvailable is False, no
    ''' file is opened and no message is shown, but saveArray and saveArr are still cleared and the
    ''' disk progress bar is set to full.
    ''' </summary>
    Public Sub AVC_Save_Config_To_Disk()

        Dim I As Integer

        Dim TempSleepX As Integer
        TempSleepX = SleepX
        Dim TempAutopollEnable As Boolean

        Dim DD As String

        ' Closes file number 1 in case an earlier save left it open, since FileOpen below reuses
        ' that number.
        FileClose(1)

        TempAutopollEnable = AutopollEnable
        ' Autopolling is paused so its traffic does not mix with the dump reply. The stored value
        ' is put back on every exit path.
        AutopollEnable = False

        frmAVC_System.SaveFileDialog1.InitialDirectory =
            Application.StartupPath & "\Custom Configuration Files"

        'set up file name
        If DeviceType = "GARVIDEX" Or DeviceType = "GARVIDEX4000" Then
            ' GARVIDEX devices take the name already chosen in frmSaveLoadConfigurationFile's dialog.
            ' No dialog, filter or empty-name check runs on this path.
            DD = frmSaveLoadConfigurationFile.SaveFileDialog1.FileName
        Else
            Select Case DeviceType
                Case "AVC4000"
                    ' The filter extension follows the device type: .avc4 for AVC4000, .avc2 for
                    ' AVC2000, and .avc6 for any other type.
                    frmAVC_System.SaveFileDialog1.Filter = "*.avc4|*.avc4|*.*|*.*"
                Case "AVC2000"
                    frmAVC_System.SaveFileDialog1.Filter = "*.avc2|*.avc2|*.*|*.*"
                Case Else
                    frmAVC_System.SaveFileDialog1.Filter = "*.avc6|*.avc6|*.*|*.*"
            End Select

            frmAVC_System.SaveFileDialog1.FileName = ""
            If PwUpdateController = False Then
                'save to disk
                If frmAVC_System.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    AutopollEnable = TempAutopollEnable
                    SleepX = TempSleepX
                    Exit Sub
                End If
            Else
                ' On the update path no dialog is shown, so an empty UpdateControllerFilename ends
                ' the save at the check below.
                frmAVC_System.SaveFileDialog1.FileName = UpdateControllerFilename
            End If

            ' Catches both a blank update name and a dialog that closed without a name.
            If frmAVC_System.SaveFileDialog1.FileName = "" Then
                AutopollEnable = TempAutopollEnable
                SleepX = TempSleepX
                Exit Sub
            End If

            DD = frmAVC_System.SaveFileDialog1.FileName
        End If

        'collect all of the data into an array to save to disk
        If DeviceAvailable = True Then
            '=================================================================

            DataDumpInProgress = True 'turn off I break processing
            ' SleepX is set to 200 for the dump; TempSleepX puts back the caller's value
            ' afterwards.
            SleepX = 200

            saveString = ""

            Dim DDEFound As Boolean = False
            Dim ErroredString As String = ""
            Dim DataDumpTries As Integer = 0
' A jump back here resets the progress bar and saveCount and sends a fresh dump request; ddString
' has already been emptied before the jump.
tryDD:

            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Marquee 'make sure the progress bar style and max sizes are correct

            For Each saveString As String In saveArr
                saveString = Nothing
            Next

            saveCount = 0

            ' The reply is read from ddString, which is split on Chr(13) below into one setting
            ' per entry.
            frmCommunications.PollData("dataDump", "dataDump=")

            WaitTicker(10000) 'wait for 'done' to be returned or 10 seconds has timed out

            'once all of the messages are collected

            FileClose(1)
            'save everything to disk  
            saveArr = ddString.Split(New Char() {Chr(13)})

            Dim wordcount As Integer
            ' Worked cases: "Fan=3" passes; "Name=A=B" has wordcount 2 and fails; "3Fan=1" starts
            ' with a digit and fails. Empty and Nothing entries are skipped.
            For Each Word In saveArr
                wordcount = 0
                If Not Word Is Nothing And Not Word = "" Then

                    For Each wordChar In Word
                        If wordChar = "=" Then wordcount = wordcount + 1
                    Next

                    ' A line with more than one "=" or starting with a digit counts as bad. One
                    ' bad line throws away the whole dump, adds one to DataDumpErrorCount and
                    ' polls again from tryDD, up to three dumps; the third is written as it came,
                    ' since a value the user typed may itself hold an "=".
                    If (wordcount > 1 Or IsNumeric(Word.Trim(" "c).First)) And DataDumpTries < 2 Then

                        Array.Clear(saveArr, 0, saveArr.Length)
                        My.Settings.DataDumpErrorCount = My.Settings.DataDumpErrorCount + 1
                        Console.WriteLine("Data Dump error: " & DD)
                        ddString = ""
                        DataDumpTries = DataDumpTries + 1
                        GoTo tryDD
                    End If
                End If

            Next
            '=================================================================
            'save data
            FileOpen(1, DD, OpenMode.Output)

            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Marquee
            ' Each entry that is not Nothing is written with a trailing vbCr, which keeps one
            ' setting per line in the file. Scramble is applied line by line unless
            ' chkUsePlainText is checked.
            For I = 0 To (saveArr.Length - 1)
                If Not saveArr(I) Is Nothing Then
                    If frmAVC_System.chkUsePlainText.CheckState = CheckState.Checked Then
                        Print(1, saveArr(I) & vbCr)
                    Else
                        Print(1, Scramble(saveArr(I)) & vbCr)
                    End If

                    ' Each bar is stepped only while it is below its Maximum, so it stops once
                    ' full.
                    If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                        frmAVC_System.DiskProgressBar.PerformStep()
                    End If

                    If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                    End If
                End If
            Next

            ' Cleared only on the device path, matching where it was set.
            DataDumpInProgress = False

            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Blocks
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
            '=================================================================
        End If

        FileClose(1)
        ' Emptied so the next save starts without this reply.
        ddString = "" 'clear for next save

        'clear the string array - 
        saveArray.Clear()

        Array.Clear(saveArr, 0, saveArr.Length)

        AutopollEnable = TempAutopollEnable
        SleepX = TempSleepX

        ' The bar is set to full whether or not anything was written.
        frmSaveLoadConfigurationFile.DiskProgressBar.Value = frmSaveLoadConfigurationFile.DiskProgressBar.Maximum

        If DeviceAvailable = True Then
            openMessageForm("Configuration has been saved To Disk", PublicMessageOptions.OKONLY, "Save To Disk")
        End If


    End Sub

    ''' <summary>
    ''' Saves two requests, "dataDump1" then "dataDump2", into one file. Each reply is read from
    ''' saveArray. A line with more than one "=" or a leading digit only raises DataDumpErrorCount
    ''' and logs the file name: there is no retry, and the line is still written.
    ''' </summary>
    Public Sub AVC_Save_Config_To_Disk_With_DataDump_1_And_2()

        Dim I As Integer

        Dim TempSleepX As Integer
        TempSleepX = SleepX

        Dim TempAutopollEnable As Boolean

        Dim DD As String

        FileClose(1)

        TempAutopollEnable = AutopollEnable
        AutopollEnable = False

        frmAVC_System.SaveFileDialog1.InitialDirectory =
            Application.StartupPath & "\Custom Configuration Files"

        'set up file name

        If FirmwareLevelTest < 9000000000 Then

            DD = frmSaveLoadConfigurationFile.SaveFileDialog1.FileName

        Else
            ' GARVIDEX 6 default
            frmAVC_System.SaveFileDialog1.Filter = "*.avc6|*.avc6|*.*|*.*"

            frmAVC_System.SaveFileDialog1.FileName = ""

            If PwUpdateController = False Then
                'save to disk
                frmAVC_System.SaveFileDialog1.ShowDialog()
            Else
                frmAVC_System.SaveFileDialog1.FileName = UpdateControllerFilename
            End If

            If frmAVC_System.SaveFileDialog1.FileName = "" Then
                AutopollEnable = TempAutopollEnable
                SleepX = TempSleepX
                Exit Sub
            End If

            DD = frmAVC_System.SaveFileDialog1.FileName

        End If

        'collect all of the data into an array to save to disk
        If DeviceAvailable = True Then
            '=================================================================

            DataDumpInProgress = True 'turn off I break processing
            SleepX = 200

            saveString = ""

            Dim DDEFound As Boolean = False
            Dim ErroredString As String = ""
            Dim WordCount As Integer

            'need to do this twice to get all of the information out of the controller

            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Marquee

            ' The first request is sent. Its lines are expected in saveArray once WaitTicker
            ' returns.
            frmCommunications.PollData("dataDump1", "dataDump1=")

            WaitTicker(10000)

            'once all of the messages are collected

            For Each saveString As String In saveArray
                WordCount = 0
                For Each wordChar In saveString
                    If wordChar = "=" Then WordCount = WordCount + 1
                Next

                If WordCount > 1 Or IsNumeric(saveString.First) Then
                    'error found
                    My.Settings.DataDumpErrorCount = My.Settings.DataDumpErrorCount + 1
                    Console.WriteLine("DD1 Error Found " & DD)
                End If
            Next

            'save first data set
            FileOpen(1, DD, OpenMode.Output)

            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Blocks
            ' Switches to block style from zero so this bar can step per line written.
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0 'reset

            'write the array and the single DD1 var to disk
            For I = 0 To CInt(saveArray.ToArray.Length - 1)
                If frmAVC_System.chkUsePlainText.CheckState = CheckState.Checked Then
                    Print(1, saveArray.ElementAt(I))
                Else
                    Print(1, Scramble(saveArray.ElementAt(I)) & vbCr)
                End If

                If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                    frmAVC_System.DiskProgressBar.PerformStep()
                End If
                If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                    frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                End If

                If frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum Then
                    frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
                End If
            Next

            ' This saveString is the module-level field. The For Each variable of the same name
            ' exists only inside its loop.
            Print(1, saveString)
            saveString = ""
            ' Emptied so the second reply does not follow the first set's lines.
            saveArray.Clear()

            'Second Data Transfer 
            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Marquee

            ' The second request runs while file 1 is still open from the first.
            frmCommunications.PollData("dataDump2", "dataDump2=")

            WaitTicker(10000)

            'once all of the messages are collected

            For Each saveString As String In saveArray
                WordCount = 0
                For Each wordChar In saveString
                    If wordChar = "=" Then WordCount = WordCount + 1
                Next

                If WordCount > 1 Or IsNumeric(saveString.First) Then
                    'error found
                    My.Settings.DataDumpErrorCount = My.Settings.DataDumpErrorCount + 1
                    Console.WriteLine("DD2 Error Found " & DD)
                End If
            Next

            frmSaveLoadConfigurationFile.DiskProgressBar.Style =
                ProgressBarStyle.Marquee

            'write the array and the single DD2 var to disk
            For I = 0 To CInt(saveArray.ToArray.Length - 1)
                If frmAVC_System.chkUsePlainText.CheckState = CheckState.Checked Then
                    Print(1, saveArray.ElementAt(I))
                Else
                    Print(1, Scramble(saveArray.ElementAt(I)) & vbCr)
                End If

                If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                    frmAVC_System.DiskProgressBar.PerformStep()
                End If
                If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                    frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                End If

            Next

            ' Again the module-level field, cleared right after being written.
            Print(1, saveString)
            saveString = ""

            DataDumpInProgress = False
            '=================================================================
        End If

        ' Runs on both paths, including when DeviceAvailable is False and no file was opened here.
        FileClose(1)
        saveArray.Clear()

        frmSaveLoadConfigurationFile.DiskProgressBar.Style =
            ProgressBarStyle.Blocks
        frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0


        'restore the autopoll setting to it's original status.

        AutopollEnable = TempAutopollEnable
        SleepX = TempSleepX

        If DeviceAvailable = True Then
            openMessageForm("Configuration has been saved To Disk", PublicMessageOptions.OKONLY, "Save To Disk")
        End If

    End Sub


    ''' <summary>
    ''' The parameters have no declared type, so they are Object. The routine sets the title, filter
    ''' and starting name on OpenFileDialog2 and shows it. The dialog result is discarded and no
    ''' name is returned, so a caller must read OpenFileDialog2.FileName afterwards.
    ''' </summary>
    Sub Get_User_File_Name(DialogBoxTitle, DialogBoxFilter, DialogBoxFilename)

        frmAVC_System.OpenFileDialog2.Title = DialogBoxTitle
        frmAVC_System.OpenFileDialog2.Filter = DialogBoxFilter
        frmAVC_System.OpenFileDialog2.FileName = DialogBoxFilename

        frmAVC_System.OpenFileDialog2.ShowDialog()

    End Sub


End Module
