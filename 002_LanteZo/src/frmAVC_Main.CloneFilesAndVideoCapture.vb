' Runs the menu commands that clone a controller configuration from or to .avc6c files, and builds
' DirectShow previews for up to two cameras. The clone handlers share one pattern: set isCloning,
' suspend polling with PollForData and DisableControllerDataRequests, do the file work through
' openConfigUtility, LoadAVC6File or createCloneFile, then restore polling and re-enable the form.
' The file-based clone depends on openConfigUtility leaving acfutmpclone.avc6c in the user's temp
' folder, which is loaded and then deleted. CaptureVideo calls GetInterfaces to create two filter
' graphs, binds the detected cameras to capture filters, and hands their preview windows to pbCam1
' and pbCam2 through SetupVideoWindow and ResizeVideoWindow. HandleGraphEvent drains queued graph
' events, and closeinterfaces stops the graphs and releases the COM objects that CaptureVideo
' created.
Imports System.Windows.Forms
Imports System.Threading
Imports System.Reflection
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Permissions
Imports DirectShowLib

Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    'The DirectShowLib variables

    Private devices As Object()

    ''' <summary>
    ''' Clones a configuration into the controller from the temp file that openConfigUtility leaves
    ''' behind, then can copy that file to a path the user picks. Over BLE it only shows a message.
    ''' The shared cleanup after the outer End If still runs on that path, restoring polling,
    ''' enabling the form and closing the progress form.
    ''' </summary>
    Private Sub FromExistingConfigFileToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles FromExistingConfigFileToolStripMenuItem.Click
        isCloning = True
        If frmCommunications.BleUserStatus Then
            openMessageForm("Cloning from an existing configuration file is only available over a USB connection." & vbCrLf & _
                            "Please connect via USB and try again.", PublicMessageOptions.EXCLAMATION)
        Else
            Dim yesno As Object
            Dim timeTaken As Stopwatch
            Dim locationFile As String
            openConfigUtility(Me, isCloning, False)
            ' If openConfigUtility produced no temp clone file, the handler exits here, before
            ' polling is suspended or the form is disabled, so only isCloning needs resetting.
            If Not My.Computer.FileSystem.FileExists(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfutmpclone.avc6c")) Then
                isCloning = False
                Exit Sub
            End If
            ' Disabling the form and clearing the polling flags keeps controller data requests
            ' from running while LoadAVC6File writes the configuration.
            Me.Enabled = False
            PollForData = False
            DisableControllerDataRequests = True
            frmSaveLoadConfigurationFile.Show()
            frmSaveLoadConfigurationFile.lblDiskAction.Text = "Cloning Configuration From File"
            LoadAVC6File(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfutmpclone.avc6c"))
            yesno = openMessageForm("Cloning complete! Would you like to generate a clone file?", PublicMessageOptions.YESNO, "Generate Clone File")
            ' The flags are set again after the dialog, so requests stay suspended through the
            ' optional save below.
            PollForData = False
            DisableControllerDataRequests = True
            ' The save prompt appears only when the YESNO message returns 3. Any other value skips
            ' straight to deleting the temp files.
            If yesno = 3 Then
                timeTaken = New Stopwatch()
                frmSaveLoadConfigurationFile.SaveFileDialog1.Filter = "AVC6000 Clone Files (*.avc6c)|*.avc6c"
                timeTaken.Start()
                frmSaveLoadConfigurationFile.SaveFileDialog1.ShowDialog()
                timeTaken.Stop()
                ' The stopwatch timings go only to the console and do not change the result.
                Console.WriteLine("Save file dialog: " & timeTaken.Elapsed.ToString())
                locationFile = frmSaveLoadConfigurationFile.SaveFileDialog1.FileName
                Console.WriteLine(locationFile)

                'delete if the file exists
                timeTaken.Restart()
                ' An existing file at the chosen path is deleted first because File.Copy without
                ' an overwrite argument throws when the destination exists.
                If My.Computer.FileSystem.FileExists(locationFile) Then
                    Kill(locationFile)
                End If
                timeTaken.Stop()
                Console.WriteLine("Kill time: " & timeTaken.Elapsed.ToString())

                timeTaken.Restart()
                ' An empty FileName, as when the save dialog is closed without a name, leads to
                ' the error message. The controller already holds the cloned settings, so only the
                ' copy to disk is skipped.
                If locationFile <> "" Then
                    'save file here
                    File.Copy(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfutmpclone.avc6c"), locationFile)
                    Console.WriteLine("Copy time: " & timeTaken.Elapsed.ToString())
                    openMessageForm("Clone file generated successfully!", PublicMessageOptions.INFORMATION)
                Else
                    openMessageForm("There was a problem generating the clone file. You must provide a file name." & vbCrLf & vbCrLf & _
                                    "Your controller contains the cloned configuration settings. To attempt to generate a clone file again," & vbCrLf & _
                                    "go to File > Save > To Clone File.", PublicMessageOptions.CRITICAL)
                End If

                timeTaken.Stop()
            End If

            ' Both temp files are removed so the existence check above cannot find a stale
            ' acfutmpclone.avc6c on the next clone run.
            If My.Computer.FileSystem.FileExists(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfutmpclone.avc6c")) Then
                Kill(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfutmpclone.avc6c"))
            End If
            If My.Computer.FileSystem.FileExists(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "CloneFileCheck.txt")) Then
                Kill(Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "CloneFileCheck.txt"))
            End If
        End If
        ' This cleanup is shared by the BLE message path and the clone path. It restores polling,
        ' re-enables the form and returns the window to Normal state.
        PollForData = True
        DisableControllerDataRequests = False
        Me.Enabled = True
        frmSaveLoadConfigurationFile.Close()
        Me.Activate()
        Me.WindowState = FormWindowState.Normal
        isCloning = False
    End Sub
    ''' <summary>
    ''' Starts or stops the polling, data-update and strip-chart timers together. The
    ''' signal-strength timer is touched only while BleUserStatus is true. Select Case True runs the
    ''' first branch whose expression is True, so exactly one branch runs.
    ''' </summary>
    Private Sub timerStateChange(ByVal isEnabled As Boolean)
        Select Case True
            Case isEnabled
                tmrPollForActiveData.Start()
                tmrUpdateData.Start()
                tmrUpdateStripChart.Start()
                If frmCommunications.BleUserStatus Then
                    tmrSignalStrength.Start()
                End If

            Case Not isEnabled
                tmrPollForActiveData.Stop()
                tmrUpdateData.Stop()
                tmrUpdateStripChart.Stop()
                If frmCommunications.BleUserStatus Then
                    tmrSignalStrength.Stop()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Loads a chosen .avc6c clone file straight into the controller, without calling
    ''' openConfigUtility and without checking for BLE. If the open dialog is cancelled, the load is
    ''' skipped but polling and the form are still restored.
    ''' </summary>
    Private Sub FromCloneFileToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles FromCloneFileToolStripMenuItem1.Click
        isCloning = True
        Dim commFile As DialogResult
        Me.Enabled = False
        PollForData = False
        DisableControllerDataRequests = True
        Dim openFile As New OpenFileDialog
        openFile.Filter = "AVC6000 Clone Files (*.avc6c)|*.avc6c"
        commFile = openFile.ShowDialog
        If commFile = Windows.Forms.DialogResult.OK Then
            frmSaveLoadConfigurationFile.Show()
            frmSaveLoadConfigurationFile.lblDiskAction.Text = "Cloning Configuration From Clone File"
            LoadAVC6File(openFile.FileName)
            ' The progress bar is forced to its maximum before the completion message, so it reads
            ' as finished wherever LoadAVC6File left it.
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = frmSaveLoadConfigurationFile.DiskProgressBar.Maximum
            openMessageForm("Clone complete!", PublicMessageOptions.INFORMATION)
            frmSaveLoadConfigurationFile.Close()
        End If
        Me.Enabled = True
        PollForData = True
        DisableControllerDataRequests = False
        isCloning = False
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Builds a clone file from the current controller configuration. openConfigUtility runs first
    ''' with both cloning flags set, then createCloneFile runs while polling is suspended. Over BLE
    ''' only a message is shown, and both flags are still cleared afterwards.
    ''' </summary>
    Private Sub ToCloneFileToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ToCloneFileToolStripMenuItem.Click
        isCloning = True
        isCreatingCloneFile = True
        If frmCommunications.BleUserStatus Then
            openMessageForm("Saving a clone file is only available over a USB connection." & vbCrLf & _
                            "Please connect via USB and try again.", PublicMessageOptions.EXCLAMATION)
        Else
            openConfigUtility(Me, isCloning, isCreatingCloneFile)
            PollForData = False
            DisableControllerDataRequests = True
            Me.Cursor = Cursors.WaitCursor   ' show the hour glass cursor
            createCloneFile()
            Me.Cursor = Cursors.Default
            flDirty()
            WaitTicker(10)
            PollForData = True
            DisableControllerDataRequests = False
        End If

        isCreatingCloneFile = False
        isCloning = False
        Me.Activate()
    End Sub

    Private Sub nimAirflow_AfterChangeValue(sender As System.Object, e As NationalInstruments.UI.AfterChangeNumericValueEventArgs) Handles nimAirflow.AfterChangeValue

    End Sub

    Private Sub txtControlDeadband_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtControlDeadband.TextChanged

    End Sub

    ''' <summary>
    ''' Lists the video input devices, applies the saved visibility and bounds to the two picture
    ''' boxes, then builds and runs a preview graph for the first camera and, if there is one, for
    ''' the second. Any failing HRESULT is turned into an exception by DsError.ThrowExceptionForHR
    ''' and ends in the catch block's message box.
    ''' </summary>
    Private Sub CaptureVideo()
        Dim hr As Integer = 0                  ' Result code

        ' The declared bound of 2 gives indices 0 to 2, one capture filter per bound device. Only
        ' indices 0 and 1 are added to graphs.
        Dim capFilter(2) As DirectShowLib.IBaseFilter

        Try
            'get the video input devices
            devices = DsDevice.GetDevicesOfCat(FilterCategory.VideoInputDevice)

            ' Hide1 and Cam2Hide1 are both checked to match cam1Hidden, so the two menus show the
            ' same state for camera 1. Camera 2 follows the same rule below.
            If cam1Hidden = True Then
                pbCam1.Visible = False
                Hide1.Checked = True
                Cam2Hide1.Checked = True
            Else
                pbCam1.Visible = True
                Hide1.Checked = False
                Cam2Hide1.Checked = False
            End If

            If cam2Hidden = True Then
                pbCam2.Visible = False
                Hide2.Checked = True
                Cam2Hide2.Checked = True
            Else
                pbCam2.Visible = True
                Hide2.Checked = False
                Cam2Hide2.Checked = False
            End If

            ' Each picture box gets its saved position and size before the video windows are
            ' parented to it, because ResizeVideoWindow sizes the video from the box.
            pbCam1.SetBounds(Cam1Position.X, Cam1Position.Y, cam1Size.Width, cam1Size.Height)
            pbCam2.SetBounds(Cam2Position.X, Cam2Position.Y, cam2Size.Width, cam2Size.Height)

            ' Get the interfaces.  The GraphBuilder is necessary to construct the
            ' graph, MediaControl is used to run the graph.
            GetInterfaces()

            ' Each capture graph builder must be attached to its filter graph before RenderStream
            ' can add filters to that graph.
            hr = CaptureGraphBuilder1.SetFiltergraph(GraphBuilder1)
            Debug.WriteLine("Attach the filter graph to the capture graph : " + DsError.GetErrorText(hr))
            DsError.ThrowExceptionForHR(hr)

            hr = CaptureGraphBuilder2.SetFiltergraph(GraphBuilder2)
            Debug.WriteLine("Attach the filter graph to the capture graph : " + DsError.GetErrorText(hr))
            DsError.ThrowExceptionForHR(hr)

            If devices.Length < 1 Then

            ElseIf devices.Length >= 1 Then

                Dim tmp As Short
                ' With two cameras, tmp runs over 0 and 1, binding devices(0) to capFilter(0) and
                ' devices(1) to capFilter(1). Each device name is also appended to CameraNameList.
                For tmp = 0 To devices.Length - 1
                    Dim filter As Object = Nothing
                    Dim dev As DsDevice = DirectCast(devices(tmp), DsDevice)

                    CameraNameList.Add(dev.Name)

                    ' Bind the device moniker to a capture filter
                    Dim BaseFilter_GUID As Guid = GetType(IBaseFilter).GUID
                    ' BindToObject with the IBaseFilter GUID creates the capture filter COM object
                    ' behind the device moniker.
                    dev.Mon.BindToObject(Nothing, Nothing, BaseFilter_GUID, filter)
                    capFilter(tmp) = DirectCast(filter, IBaseFilter)
                Next

            End If

            If devices.Length = 0 Then
                MessageBox.Show("No Cameras were detected")
            ElseIf devices.Length > 0 Then
                hr = GraphBuilder1.AddFilter(capFilter(0), "Video Capture")
                Debug.WriteLine("Add capture filter to our graph : " + DsError.GetErrorText(hr))
                DsError.ThrowExceptionForHR(hr)
                ' RenderStream on the preview pin builds the path from the camera filter to a
                ' renderer inside GraphBuilder1. The two Nothing arguments let DirectShow choose
                ' the intermediate and sink filters.
                hr = CaptureGraphBuilder1.RenderStream(PinCategory.Preview, MediaType.Video, capFilter(0), Nothing, Nothing)
                Debug.WriteLine("Render the preview pin on the video capture filter : " + DsError.GetErrorText(hr))
                DsError.ThrowExceptionForHR(hr)

                ' Setup the video window
                SetupVideoWindow(0)

                ' Start previewing video data
                hr = MediaControl1.Run()
                Debug.WriteLine("Start previewing video data : " + DsError.GetErrorText(hr))
                DsError.ThrowExceptionForHR(hr)

                ' The running object table entry exposes the graph to external graph tools, and
                ' closeinterfaces disposes it. The local capture filter reference can be released
                ' because AddFilter gave the graph its own reference.
                rot1 = New DsROTEntry(GraphBuilder1)
                Marshal.ReleaseComObject(capFilter(0))

                ' With a second camera, graph 1 is stopped, graph 2 is built and run, and after
                ' another half second graph 1 is run again. The two cameras therefore start one
                ' after the other, not at the same moment.
                If devices.Length > 1 Then

                    'Stop the camera 1
                    MediaControl1.Stop()

                    ' Give the running camera a second to spool up then start the other.
                    Thread.Sleep(500)
                    hr = GraphBuilder2.AddFilter(capFilter(1), "Video Capture")
                    Debug.WriteLine("Add capture filter to our graph : " + DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    hr = CaptureGraphBuilder2.RenderStream(PinCategory.Preview, MediaType.Video, capFilter(1), Nothing, Nothing)
                    Debug.WriteLine("Render the preview pin on the video capture filter : " + DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    ' Setup the video window
                    SetupVideoWindow(1)

                    ' Start previewing video data
                    hr = MediaControl2.Run()
                    Debug.WriteLine("Start previewing video data : " + DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    rot2 = New DsROTEntry(GraphBuilder2)

                    ' Give the running camera a second to spool up then start the other.
                    Thread.Sleep(500)
                    hr = MediaControl1.Run()

                    Marshal.ReleaseComObject(capFilter(1))

                End If
            End If
            ' Change the playback state
            CurrentState = PlayState.Running
            Debug.WriteLine("The currentstate : " + CurrentState.ToString())
        Catch ex As Exception
            ' capFilter(1) is Nothing unless a second device was bound, and this check keeps
            ' Nothing away from ReleaseComObject.
            If capFilter(1) IsNot Nothing Then
                Marshal.ReleaseComObject(capFilter(1))
            End If
            MessageBox.Show("An unrecoverable error has occurred." & _
                             "With error : " + ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Creates new filter graphs and capture graph builders for both cameras, then casts the graphs
    ''' to their control, window and event interfaces. Each cast is a COM interface query on the
    ''' same object, so MediaControl1 and VideoWindow1 are views of GraphBuilder1. MediaEventEx1 and
    ''' MediaEventEx2 are both obtained from GraphBuilder1, and each asks for WM_GRAPHNOTIFY
    ''' messages to this form's handle.
    ''' </summary>
    Private Sub GetInterfaces()

        Dim hr As Integer = 0       ' Result code
        GraphBuilder1 = New FilterGraph()
        GraphBuilder2 = New FilterGraph()
        CaptureGraphBuilder1 = New CaptureGraphBuilder2()
        CaptureGraphBuilder2 = New CaptureGraphBuilder2()
        ' Create the media control and get the video window interfaces
        MediaControl1 = DirectCast(GraphBuilder1, IMediaControl)
        MediaControl2 = DirectCast(GraphBuilder2, IMediaControl)
        VideoWindow1 = DirectCast(GraphBuilder1, IVideoWindow)
        VideoWindow2 = DirectCast(GraphBuilder2, IVideoWindow)

        MediaEventEx2 = DirectCast(GraphBuilder1, IMediaEventEx)
        MediaEventEx1 = DirectCast(GraphBuilder1, IMediaEventEx)

        ' Set up the notification
        hr = MediaEventEx1.SetNotifyWindow(Me.Handle, WM_GRAPHNOTIFY, IntPtr.Zero)
        DsError.ThrowExceptionForHR(hr)
        Debug.WriteLine("I started Sub Get interfaces , the result is : " + DsError.GetErrorText(hr))

        ' Set up the notification
        hr = MediaEventEx2.SetNotifyWindow(Me.Handle, WM_GRAPHNOTIFY, IntPtr.Zero)
        DsError.ThrowExceptionForHR(hr)
        Debug.WriteLine("I started Sub Get interfaces , the result is : " + DsError.GetErrorText(hr))

    End Sub

    ''' <summary>
    ''' num 0 parents VideoWindow1 to pbCam1, num 1 parents VideoWindow2 to pbCam2, and any other
    ''' value does nothing. The owner and child style are set before sizing, and the window is made
    ''' visible only after ResizeVideoWindow has placed it.
    ''' </summary>
    Public Sub SetupVideoWindow(ByVal num As Short)
        Dim hr As Integer = 0
        If num = 0 Then
            ' Set the video window to be a child of the main window
            hr = VideoWindow1.put_Owner(pbCam1.Handle)
            DsError.ThrowExceptionForHR(hr)
            ' Set video window style
            hr = VideoWindow1.put_WindowStyle(WindowStyle.Child Or WindowStyle.ClipChildren)
            DsError.ThrowExceptionForHR(hr)

            ' Use helper function to position video window in client rect of main application window
            ResizeVideoWindow(0)

            ' Make the video window visible, now that it is properly positioned
            hr = Me.VideoWindow1.put_Visible(OABool.True)
            DsError.ThrowExceptionForHR(hr)
        ElseIf num = 1 Then
            ' Set the video window to be a child of the main window
            hr = VideoWindow2.put_Owner(pbCam2.Handle)
            DsError.ThrowExceptionForHR(hr)

            ' Set video window style
            hr = VideoWindow2.put_WindowStyle(WindowStyle.Child Or WindowStyle.ClipChildren)
            DsError.ThrowExceptionForHR(hr)

            ' Use helper function to position video window in client rect of main application window
            ResizeVideoWindow(1)

            ' Make the video window visible, now that it is properly positioned
            hr = Me.VideoWindow2.put_Visible(OABool.True)
            DsError.ThrowExceptionForHR(hr)
        End If
    End Sub

    ''' <summary>
    ''' When camsSizeLock is set, the other picture box first takes this box's size, keeping its own
    ''' location. The video window then sits 10 pixels inside its box on every side: a 320 by 240
    ''' box gives a 300 by 220 window at (10, 10). A video window that is Nothing is skipped, so
    ''' this can run before CaptureVideo or after closeinterfaces.
    ''' </summary>
    Public Sub ResizeVideoWindow(ByVal num As Short)
        ' Resize the video preview window to match owner window size
        Dim height As Integer = 0
        Dim width As Integer = 0
        If camsSizeLock = True Then
            If num = 0 Then
                height = pbCam1.Size.Height
                width = pbCam1.Size.Width
                pbCam2.SetBounds(pbCam2.Location.X, pbCam2.Location.Y, width, height)
            ElseIf num = 1 Then
                height = pbCam2.Size.Height
                width = pbCam2.Size.Width
                pbCam1.SetBounds(pbCam1.Location.X, pbCam1.Location.Y, width, height)
            End If
        End If
        If num = 0 Then
            If VideoWindow1 IsNot Nothing Then
                VideoWindow1.SetWindowPosition(10, 10, pbCam1.Size.Width - 20, pbCam1.Size.Height - 20)
            End If
        ElseIf num = 1 Then
            If VideoWindow2 IsNot Nothing Then
                VideoWindow2.SetWindowPosition(10, 10, pbCam2.Size.Width - 20, pbCam2.Size.Height - 20)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Drains every queued graph event without acting on it. GetEvent with a zero timeout returns 0
    ''' while an event is waiting, and each event's parameters are freed before the next one is
    ''' fetched. The method returns early when closeinterfaces has already set an event interface to
    ''' Nothing.
    ''' </summary>
    Public Sub HandleGraphEvent()
        Dim hr As Integer = 0
        Dim evCode As EventCode
        Dim param1, param2 As Integer

        ' Make sure that we don't access the media event interface
        ' after it has already been released.
        If MediaEventEx2 Is Nothing Then
            Return
        End If

        ' Process all queued events
        While MediaEventEx2.GetEvent(evCode, param1, param2, 0) = 0

            ' Free memory associated with callback, since we're not using it
            hr = MediaEventEx2.FreeEventParams(evCode, param1, param2)
            DsError.ThrowExceptionForHR(hr)

        End While
        If MediaEventEx1 Is Nothing Then
            Return
        End If

        ' Process all queued events
        While MediaEventEx1.GetEvent(evCode, param1, param2, 0) = 0

            ' Free memory associated with callback, since we're not using it
            hr = MediaEventEx1.FreeEventParams(evCode, param1, param2)
            DsError.ThrowExceptionForHR(hr)

        End While
    End Sub
    ''' <summary>
    ''' Stops playback, detaches event notification and the video window owner, disposes the running
    ''' object table entries, and releases each COM interface, setting every field to Nothing so
    ''' HandleGraphEvent and ResizeVideoWindow treat it as gone. In the stop, notify and owner
    ''' steps, ElseIf makes the second graph's interface the one used only when the first's is
    ''' Nothing.
    ''' </summary>
    Public Sub closeinterfaces()
        If MediaControl1 IsNot Nothing Then
            MediaControl1.StopWhenReady()
        ElseIf MediaControl2 IsNot Nothing Then
            MediaControl2.StopWhenReady()
        End If
        CurrentState = PlayState.Stopped

        ' Stop receiving events
        If MediaEventEx1 IsNot Nothing Then
            MediaEventEx1.SetNotifyWindow(IntPtr.Zero, WM_GRAPHNOTIFY, IntPtr.Zero)
        ElseIf MediaEventEx2 IsNot Nothing Then
            MediaEventEx2.SetNotifyWindow(IntPtr.Zero, WM_GRAPHNOTIFY, IntPtr.Zero)
        End If
        ' Relinquish ownership (IMPORTANT!) after hiding video window
        If VideoWindow1 IsNot Nothing Then
            VideoWindow1.put_Visible(OABool.False)
            VideoWindow1.put_Owner(IntPtr.Zero)
        ElseIf VideoWindow2 IsNot Nothing Then
            VideoWindow2.put_Visible(OABool.False)
            VideoWindow2.put_Owner(IntPtr.Zero)
        End If
        ' Release DirectShow interfaces
        If rot1 IsNot Nothing Then
            rot1.Dispose()
            rot1 = Nothing
        End If
        If rot2 IsNot Nothing Then
            rot2.Dispose()
            rot2 = Nothing
        End If
        ' Marshal.IsComObject guards each release, and setting each field to Nothing afterwards
        ' means a second call to closeinterfaces skips what is already gone.
        If MediaControl1 IsNot Nothing Then
            If Marshal.IsComObject(MediaControl1) Then Marshal.ReleaseComObject(MediaControl1)
            MediaControl1 = Nothing
        End If
        If MediaEventEx1 IsNot Nothing Then
            If Marshal.IsComObject(MediaEventEx1) Then Marshal.ReleaseComObject(MediaEventEx1)
            MediaEventEx1 = Nothing
        End If
        If VideoWindow1 IsNot Nothing Then
            If Marshal.IsComObject(VideoWindow1) Then Marshal.ReleaseComObject(VideoWindow1)
            VideoWindow1 = Nothing
        End If
        If GraphBuilder1 IsNot Nothing Then
            If Marshal.IsComObject(GraphBuilder1) Then Marshal.ReleaseComObject(GraphBuilder1)
            GraphBuilder1 = Nothing
        End If
        If CaptureGraphBuilder1 IsNot Nothing Then
            If Marshal.IsComObject(CaptureGraphBuilder1) Then Marshal.ReleaseComObject(CaptureGraphBuilder1)
            CaptureGraphBuilder1 = Nothing
        End If

        If MediaControl2 IsNot Nothing Then
            If Marshal.IsComObject(MediaControl2) Then Marshal.ReleaseComObject(MediaControl2)
            MediaControl2 = Nothing
        End If
        If MediaEventEx2 IsNot Nothing Then
            If Marshal.IsComObject(MediaEventEx2) Then Marshal.ReleaseComObject(MediaEventEx2)
            MediaEventEx2 = Nothing
        End If
        If VideoWindow2 IsNot Nothing Then
            If Marshal.IsComObject(VideoWindow2) Then Marshal.ReleaseComObject(VideoWindow2)
            VideoWindow2 = Nothing
        End If
        If GraphBuilder1 IsNot Nothing Then
            If Marshal.IsComObject(GraphBuilder2) Then Marshal.ReleaseComObject(GraphBuilder2)
            GraphBuilder2 = Nothing
        End If
        If CaptureGraphBuilder2 IsNot Nothing Then
            If Marshal.IsComObject(CaptureGraphBuilder2) Then Marshal.ReleaseComObject(CaptureGraphBuilder2)
            CaptureGraphBuilder2 = Nothing
        End If
    End Sub
End Class
