' Launches an external config utility and blocks until it closes, optionally passing clone
' settings through a temporary marker file. openConfigUtility minimizes the calling form, writes
' the marker when cloning, records running processes with the utility's name, starts the
' executable found by findConfigUtilityFilePath, then picks out the new process and waits on it.
' Afterwards the marker is deleted and the form restored; if no executable is found, an install
' message is shown instead.
Imports System.IO.Path
Imports System.IO
Imports Microsoft.Win32

Partial Module Mod3_PublicFunctions

    Friend Sub openConfigUtility(sender As Form, Optional isCloning As Boolean = False, Optional isCreatingCloneFile As Boolean = False)
        sender.WindowState = FormWindowState.Minimized
        Try
            ' The marker sits in the user's temp folder and holds "TRUE", the current mode and the
            ' clone-file flag, the last written without a line break.
            Dim cloneTracker() As String = {My.Computer.FileSystem.SpecialDirectories.Temp, "CloneFileCheck.txt"}
            Dim clonePath As String = System.IO.Path.Combine(cloneTracker)
            If isCloning Then
                ' File number 1 is opened and closed within this block, so it must not be open
                ' elsewhere when this runs.
                FileOpen(1, clonePath, OpenMode.Output)
                PrintLine(1, "TRUE")
                PrintLine(1, AVC5_avSet1_Mode)
                Print(1, isCreatingCloneFile)
                FileClose(1)
            End If

            Dim processToCheck As String = "TorvaTia"
            Dim maxTime As Date = Date.Now
            Dim processId As Integer = 0
            ' Process IDs recorded before launch let the code below tell the newly started utility
            ' from instances already running.
            Dim existingProcesses As New List(Of Integer)
            For Each p As Process In Process.GetProcessesByName(processToCheck)
                existingProcesses.Add(p.Id)
            Next
            Dim configStartInfo As New ProcessStartInfo
            ' Searches the whole Start Menu Programs tree; if that folder is missing, the
            ' exception lands in the Catch below.
            Dim configPath As Object = findConfigUtilityFilePath(My.Computer.FileSystem.SpecialDirectories.Programs)
            If configPath IsNot Nothing Then
                configStartInfo.FileName = CStr(configPath)
                configStartInfo.UseShellExecute = True
                configStartInfo.WindowStyle = ProcessWindowStyle.Normal
                Dim _process As New Process()
                _process.StartInfo = configStartInfo
                _process.Start()

                ' Spins, while the started process has already ended, until a process with this name
                ' appears that was not in the snapshot, or until 30 seconds have passed since maxTime,
                ' taken before launch.
                Do While Process.GetProcessesByName(processToCheck).Count() = existingProcesses.Count AndAlso _process.HasExited ' may not work if there's more than two instances running on the computer, but I couldn't figure out a way around that. :\ '
                    If (Date.Now - maxTime).TotalSeconds > 30 Then Exit Do
                Loop

                For Each p As Process In Process.GetProcessesByName(processToCheck)
                    If Not existingProcesses.Contains(p.Id) Then
                        processId = p.Id
                        Exit For
                    End If
                Next
                ' Falls back to the launched process itself when no new ID appeared.
                If processId = 0 Then processId = _process.Id
                ' Lets the clicked menu close and the minimize reach the screen before the wait, so the
                ' utility takes the mouse.
                Application.DoEvents()
                ' Blocks the UI thread until the utility exits, so the clone marker stays in place
                ' while it runs.
                Process.GetProcessById(processId).WaitForExit()
            Else
                sender.Activate()
                openMessageForm("Please install the AccuValve Config Utility that was downloaded with AccuValve Insight." & vbCrLf & vbCrLf & "It is located in the same ZIP file as the AccuValve Insight installer." & vbCrLf & vbCrLf & "For more information, visit www.valve-support.example or contact assistance at (555) 010-0147.", PublicMessageOptions.INFORMATION, "AccuValve Config Utility Needed")
            End If
            ' The marker is deleted only after the wait, once the utility has exited.
            If isCloning Then File.Delete(clonePath)
        Catch ex As Exception
            openMessageForm(ex.Message, PublicMessageOptions.CRITICAL)
        End Try
        ' The form is restored both after a normal return and after an exception has been handled.
        sender.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Returns the full path of the first file named TorvaTia.exe anywhere under sourcePath, or
    ''' Nothing if there is none, and throws DirectoryNotFoundException when sourcePath does not
    ''' exist.
    ''' </summary>
    Friend Function findConfigUtilityFilePath(sourcePath As String)
        Dim _di As New IO.DirectoryInfo(sourcePath)
        Dim USBDirectory As Integer = sourcePath.LastIndexOf("\")

        Dim subdirectory As DirectoryInfo
        Dim imgs As FileInfo
        If _di.Exists() Then
            For Each subdirectory In _di.GetDirectories()
                Call findConfigUtilityFilePath(subdirectory.FullName)
            Next
            ' The AllDirectories search already covers every subfolder, so the first match ends
            ' the method.
            For Each imgs In From f In _di.GetFiles("*", SearchOption.AllDirectories) Where f.Name = "TorvaTia.exe"
                Return imgs.FullName
            Next
        Else
            Throw New System.IO.DirectoryNotFoundException("Source directory does not exist: " + _di.FullName)
        End If
        Return Nothing
    End Function

End Module
