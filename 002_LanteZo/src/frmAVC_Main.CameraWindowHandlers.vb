Imports System.Runtime.InteropServices
Imports System.Threading

Imports DirectShowLib


#Const DEBUG = 1

Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    ' state of the player. We are either playing or not playing.
    Enum PlayState
        Stopped
        Paused
        Running
        Init
    End Enum 'PlayState

    ' our UI control object
    ' current state of player
    ' filter graph we are building

    ' main ICaptureGraphBuilder2 to make a preview graph automaticly

    '-------------------------------------- Loading Cameras -------------------------------------------------

    Public Sub loadCameras(ByVal index1 As Integer, ByVal index2 As Integer)
        ' Load the camera objects

        'dispose any previous running instance
        closeinterfaces()

        ' Rebuilds the previews from scratch: enumerate devices, bind camera 1, then camera 2 if a
        ' second device exists. Any failure ends in the message box below and leaves the graphs
        ' partly built.
        Dim obj As Object
        Dim capfilter1 As IBaseFilter = Nothing
        Dim capfilter2 As IBaseFilter = Nothing       ' capture filters 

        Dim hr As Integer = 0                                 ' OK, it's not really for the result

        ' Blocks the calling UI thread for one second before the devices are enumerated.
        Thread.Sleep(1000)

        Try
            ' The order of this array defines what index1, index2 and positions in CameraNameList
            ' refer to.
            devices = DsDevice.GetDevicesOfCat(FilterCategory.VideoInputDevice)
            ' Hidden state survives reloads, and the check marks are brought in line with it.
            ' Setting Checked raises the CheckedChanged handlers, which apply the same values
            ' again.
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

            ' A size change here raises the panel Resize handlers, so ResizeVideoWindow runs
            ' before the new graphs are built. The other branch passes each panel its own bounds
            ' and moves nothing.
            If fromCameraSelection = False Then
                pbCam1.SetBounds(Cam1Position.X, Cam1Position.Y, cam1Size.Width, cam1Size.Height)
                pbCam2.SetBounds(Cam2Position.X, Cam2Position.Y, cam2Size.Width, cam2Size.Height)
            Else
                pbCam1.SetBounds(pbCam1.Location.X, pbCam1.Location.Y, pbCam1.Size.Width, pbCam1.Size.Height)
                pbCam2.SetBounds(pbCam2.Location.X, pbCam2.Location.Y, pbCam2.Size.Width, pbCam2.Size.Height)
                fromCameraSelection = False
            End If

            'create camera name array
            CameraNameList.Clear()

            'ok, lets build the graph. First we need to to reserve some memory for the unmanaged pointer to put the object into
            GetInterfaces()   'Dispose any instance of this particular interface so that we can start with a clean graph

            'handle up to 2 devices
            If devices.Length > 0 Then
                ' fill the camera array with all the cams found in case we need them later
                For i As Short = 0 To devices.Length - 1
                    ' Index i matches devices(i), so CameraNameList(cam1Index) names the bound
                    ' camera.
                    Dim cam As DsDevice = DirectCast(devices(i), DsDevice)
                    CameraNameList.Add(cam.Name)
                Next
                obj = Nothing

                'check the device index against the total cameras found
                If index1 < 0 Or index1 >= devices.Length Then
                    index1 = 0
                End If
                cam1Index = index1

                'assign the device
                Dim device1 As DsDevice = devices(index1)

                'create filter to bind the capture device
                Dim g1 As Guid = GetType(IBaseFilter).GUID
                ' Creates the capture filter instance from the device moniker.
                device1.Mon.BindToObject(Nothing, Nothing, g1, obj)
                capfilter1 = DirectCast(obj, IBaseFilter)
                'put the capture filter in the graph
                hr = CaptureGraphBuilder1.SetFiltergraph(GraphBuilder1)

                Debug.WriteLine("Attach the filter graph to the capture graph : " & DsError.GetErrorText(hr))
                ' Throws only for failure HRESULTs. Nonzero success codes pass through.
                DsError.ThrowExceptionForHR(hr)


                hr = GraphBuilder1.AddFilter(capfilter1, "Video Capture")
                Debug.WriteLine("Add capture filter to our graph : " & DsError.GetErrorText(hr))
                DsError.ThrowExceptionForHR(hr)

                ' add the preview to the graph
                hr = CaptureGraphBuilder1.RenderStream(PinCategory.Preview, MediaType.Video, _
                                    capfilter1, Nothing, Nothing)
                Debug.WriteLine("Render the preview pin on the video capture filter : " & DsError.GetErrorText(hr))
                DsError.ThrowExceptionForHR(hr)

                ' Setup the video window
                SetupVideoWindow(0)
                ' Start the graph
                hr = MediaControl1.Run()
                Debug.WriteLine("Start previewing video data : " & DsError.GetErrorText(hr))
                DsError.ThrowExceptionForHR(hr)

                'role that into the graphedit to check it 
                rot1 = New DsROTEntry(GraphBuilder1)      ' comment out for RELEASE version

                ' The graph holds its own reference from AddFilter, so releasing the local wrapper
                ' leaves the filter in use.
                Marshal.ReleaseComObject(capfilter1)

                'Start second device if it exists
                If devices.Length > 1 Then

                    ' Camera 1 stays stopped while the second graph is built. It is restarted only
                    ' at the end of this block, so a failure in between leaves it stopped.
                    MediaControl1.Stop()
                    Thread.Sleep(500)

                    ' An out-of-range index2 falls back to device 1, or to device 0 when camera 1
                    ' uses device 1.
                    If index2 < 0 Or index2 >= devices.Length Then
                        If index1 = 1 Then
                            index2 = 0
                        Else
                            index2 = 1
                        End If
                    End If
                    cam2Index = index2

                    'assign the device
                    Dim device2 As DsDevice = devices(index2)

                    'create filter to bind the capture device
                    g1 = GetType(IBaseFilter).GUID
                    ' obj is overwritten with the second device's filter.
                    device2.Mon.BindToObject(Nothing, Nothing, g1, obj)
                    capfilter2 = DirectCast(obj, IBaseFilter)

                    'put the capture filter in the graph
                    hr = CaptureGraphBuilder2.SetFiltergraph(GraphBuilder2)

                    Debug.WriteLine("Attach the filter graph to the capture graph : " & DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    hr = GraphBuilder2.AddFilter(capfilter2, "Video Capture")
                    Debug.WriteLine("Add capture filter to our graph : " & DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    ' add the preview to the graph
                    hr = CaptureGraphBuilder2.RenderStream(PinCategory.Preview, MediaType.Video, _
                                        capfilter2, Nothing, Nothing)
                    Debug.WriteLine("Render the preview pin on the video capture filter : " & DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    ' Setup the video window
                    SetupVideoWindow(1)
                    ' Start the graph
                    hr = MediaControl2.Run()
                    Debug.WriteLine("Start previewing video data : " & DsError.GetErrorText(hr))
                    DsError.ThrowExceptionForHR(hr)

                    rot2 = New DsROTEntry(GraphBuilder2)      ' comment out for RELEASE version

                    Thread.Sleep(50)
                    ' Restarts camera 1 once camera 2 is already running.
                    hr = MediaControl1.Run()

                    Marshal.ReleaseComObject(capfilter2)

                End If
            End If

            ' This line is also reached when no device was found and no graph was started.
            CurrentState = PlayState.Running

            Debug.WriteLine("The currentstate : " & CurrentState.ToString())

        Catch ex As Exception
            ' Only the second capture filter is released here. The next loadCameras call starts
            ' with closeinterfaces.
            If capfilter2 IsNot Nothing Then
                Marshal.ReleaseComObject(capfilter2)
            End If
            MessageBox.Show("An unrecoverable error has occurred." & _
                            "With error : " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The right button cancels any move in progress and starts nothing.
    ''' </summary>
    Private Sub pbCam1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCam1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then 'get out if right mouse button is clicked
            movemode = False
            Exit Sub
        End If
        ' While dragmode is False, presses start no move or resize.
        If dragmode = True Then
            movemode = True 'can begin move or size picturebox
            If e.Button = Windows.Forms.MouseButtons.Left Then 'left mouse button held down
                curloc.X = e.X
                curloc.Y = e.Y
                'Set the cursor.
                If e.X >= pbCam1.Width - 10 Then
                    pbCam1.Cursor = Cursors.Cross
                Else
                    pbCam1.Cursor = Cursors.SizeAll
                End If
                If e.Y >= pbCam1.Height - 10 Then
                    pbCam1.Cursor = Cursors.Cross
                ElseIf e.X < pbCam1.Width - 10 Then
                    pbCam1.Cursor = Cursors.SizeAll
                End If
            End If
        End If
    End Sub

    Private Sub frmAVC_Main_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint


    End Sub

    Private Sub pbCam1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCam1.MouseUp
        ' The cursor doubles as the mode flag: MouseMove resizes while it is Cross and moves the
        ' panel otherwise.
        If pbCam1.Cursor = Cursors.Cross Then
            pbCam1.Cursor = Cursors.SizeAll
        End If
        movemode = False 'stop moving the picturebox
    End Sub

    Private Sub pbCam1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCam1.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub pbCam1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCam1.MouseMove
        If movemode = True Then ' move or size mode has been activated so we can get started 
            ' e.X and e.Y are relative to the panel, so the pointer becomes the new bottom-right
            ' corner. A pointer at (300, 200) gives a 300 x 200 panel.
            If pbCam1.Cursor = Cursors.Cross Then 'change dimension of picturebox
                pbCam1.Width = e.X
                pbCam1.Height = e.Y
            Else
                ' The panel follows the pointer, so each step adds only the offset from the press
                ' point. Pressed at (50, 40) and now at (55, 38), the panel shifts 5 right and 2
                ' up.
                pbCam1.Location = New Point(pbCam1.Location.X + e.X - curloc.X, pbCam1.Location.Y + e.Y - curloc.Y)
                ' keeps whole form from being repainted, only shifted
                Me.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as pbCam1_MouseDown, using dragmode2, movemode2 and curloc2.
    ''' </summary>
    Private Sub pbCam2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCam2.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then 'get out if right mouse button is clicked
            movemode2 = False
            Exit Sub
        End If
        If dragmode2 = True Then
            movemode2 = True 'can begin move or size picturebox
            If e.Button = Windows.Forms.MouseButtons.Left Then 'left mouse button held down
                curloc2.X = e.X
                curloc2.Y = e.Y
                'Set the cursor.
                If e.X >= pbCam2.Width - 10 Then
                    pbCam2.Cursor = Cursors.Cross
                Else
                    pbCam2.Cursor = Cursors.SizeAll
                End If
                If e.Y >= pbCam2.Height - 10 Then
                    pbCam2.Cursor = Cursors.Cross
                ElseIf e.X < pbCam2.Width - 10 Then
                    pbCam2.Cursor = Cursors.SizeAll
                End If
            End If
        End If
    End Sub

    Private Sub pbCam2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCam2.MouseUp
        If pbCam2.Cursor = Cursors.Cross Then
            pbCam2.Cursor = Cursors.SizeAll
        End If
        movemode2 = False 'stop moving the picturebox
    End Sub

    ''' <summary>
    ''' Same as pbCam1_MouseMove, measured from curloc2.
    ''' </summary>
    Private Sub pbCam2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbCam2.MouseMove
        If movemode2 = True Then ' move or size mode has been activated so we can get started 
            If pbCam2.Cursor = Cursors.Cross Then 'change dimension of picturebox
                pbCam2.Width = e.X
                pbCam2.Height = e.Y
            Else
                pbCam2.Location = New Point(pbCam2.Location.X + e.X - curloc2.X, pbCam2.Location.Y + e.Y - curloc2.Y)
                ' keeps whole form from being repainted, only shifted
                Me.Refresh()
            End If
        End If
    End Sub

    Private Sub pbCam2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCam2.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Index 0 is the first camera and 1 the second, as in SetupVideoWindow.
    ''' </summary>
    Private Sub pbCam1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCam1.Resize

        ResizeVideoWindow(0)

    End Sub

    Private Sub pbCam2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCam2.Resize

        ResizeVideoWindow(1)

    End Sub

    ''' <summary>
    ''' Hide1 and Cam2Hide1 mirror each other. Setting the partner raises its handler, which sets
    ''' this item to the value it already has, so the exchange stops after one round.
    ''' </summary>
    Private Sub Hide1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hide1.CheckedChanged
        If Hide1.Checked = True Then
            Cam2Hide1.Checked = True
            pbCam1.Visible = False
            cam1Hidden = True
        Else
            Cam2Hide1.Checked = False
            pbCam1.Visible = True
            cam1Hidden = False
        End If
    End Sub

    Private Sub Hide2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hide2.CheckedChanged
        If Hide2.Checked = True Then
            Cam2Hide2.Checked = True
            pbCam2.Visible = False
            cam2Hidden = True
        Else
            Cam2Hide2.Checked = False
            pbCam2.Visible = True
            cam2Hidden = False
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring as Hide1, here between Locksize and Cam2LockSize.
    ''' </summary>
    Private Sub Locksize_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Locksize.CheckedChanged
        If Locksize.Checked = True Then
            Cam2LockSize.Checked = True
            camsSizeLock = True
        Else
            Cam2LockSize.Checked = False
            camsSizeLock = False
        End If
    End Sub

    Private Sub Cam2PositionkSize_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cam2LockSize.CheckedChanged
        If Cam2LockSize.Checked = True Then
            Locksize.Checked = True
            camsSizeLock = True
        Else
            Locksize.Checked = False
            camsSizeLock = False
        End If
    End Sub

    ''' <summary>
    ''' Partner of Hide1_CheckedChanged. Both leave pbCam1 and cam1Hidden in the same state.
    ''' </summary>
    Private Sub Cam2Hide1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cam2Hide1.CheckedChanged
        If Cam2Hide1.Checked = True Then
            Hide1.Checked = True
            pbCam1.Visible = False
            cam1Hidden = True
        Else
            Hide1.Checked = False
            pbCam1.Visible = True
            cam1Hidden = False
        End If
    End Sub

    Private Sub Cam2Hide2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cam2Hide2.CheckedChanged
        If Cam2Hide2.Checked = True Then
            Hide2.Checked = True
            pbCam2.Visible = False
            cam2Hidden = True
        Else
            Hide2.Checked = False
            pbCam2.Visible = True
            cam2Hidden = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing the check marks also raises the CheckedChanged handlers, which repeat these
    ''' visibility settings.
    ''' </summary>
    Private Sub ViewCamerasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewCamerasToolStripMenuItem.Click
        cam1Hidden = False
        cam2Hidden = False
        pbCam1.Visible = True
        pbCam2.Visible = True
        Cam2Hide1.Checked = False
        Cam2Hide2.Checked = False
        Hide1.Checked = False
        Hide2.Checked = False
    End Sub

    Private Sub SelectCamerasToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectCamerasToolStripMenuItem1.Click

        windowReturn = ShowUiWindow("frmAVC_CameraSelect", 0, 0)
    End Sub


End Class
