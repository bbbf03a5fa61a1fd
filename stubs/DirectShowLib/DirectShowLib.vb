' Stand-in for DirectShowLib (DirectShow is Windows COM only). No video input device is found; the
' filter graph and capture graph builder can be made and driven, but with no capture filter they
' show nothing.
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes

Namespace DirectShowLib

    Public NotInheritable Class DsError
        Private Sub New()
        End Sub

        Public Shared Sub ThrowExceptionForHR(ByVal hr As Integer)
            If hr < 0 Then Throw New COMException(GetErrorText(hr), hr)
        End Sub

        ''' <summary>
        ''' The text is only the hex code here, whereas DirectShowLib looks the code up with
        ''' DirectShow's own error-text function.
        ''' </summary>
        Public Shared Function GetErrorText(ByVal hr As Integer) As String
            Select Case hr
                Case 0
                    Return "No error."
                Case Is > 0
                    Return "Success code 0x" & hr.ToString("X8") & "."
                Case Else
                    Return "Error 0x" & hr.ToString("X8") & "."
            End Select
        End Function
    End Class

    Public NotInheritable Class FilterCategory
        Private Sub New()
        End Sub

        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11D0-BD3B-00A0C911CE86")
    End Class

    Public NotInheritable Class PinCategory
        Private Sub New()
        End Sub

        Public Shared ReadOnly Preview As New Guid("FB6C4282-0353-11D1-905F-0000C0CC16BA")
    End Class

    Public NotInheritable Class MediaType
        Private Sub New()
        End Sub

        Public Shared ReadOnly Video As New Guid("73646976-0000-0010-8000-00AA00389B71")
    End Class

    Public Class DsDevice
        Private Sub New()
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Mon As IMoniker

        ''' <summary>
        ''' Any category gives an empty array in this stub, whereas DirectShowLib enumerates the
        ''' devices registered for that category.
        ''' </summary>
        Public Shared Function GetDevicesOfCat(ByVal category As Guid) As DsDevice()
            Return New DsDevice() {}
        End Function
    End Class

    Public Enum OABool
        [False] = 0
        [True] = -1
    End Enum

    <Flags>
    Public Enum WindowStyle
        ClipChildren = &H2000000
        ClipSiblings = &H4000000
        Child = &H40000000
    End Enum

    Public Enum EventCode
        Complete = 1
        UserAbort = 2
        ErrorAbort = 3
    End Enum

    <Guid("56A86895-0AD4-11CE-B03A-0020AF0BA770")>
    Public Interface IBaseFilter
    End Interface

    Public Interface IFilterGraph
        Function AddFilter(ByVal filter As IBaseFilter, ByVal name As String) As Integer
    End Interface

    Public Interface IGraphBuilder
        Inherits IFilterGraph
    End Interface

    Public Interface ICaptureGraphBuilder2
        Function SetFiltergraph(ByVal graph As IGraphBuilder) As Integer
        Function RenderStream(ByVal category As Guid, ByVal type As Guid, ByVal source As Object, ByVal compressor As IBaseFilter, ByVal renderer As IBaseFilter) As Integer
    End Interface

    Public Interface IMediaControl
        Function Run() As Integer
        Function [Stop]() As Integer
        Function StopWhenReady() As Integer
    End Interface

    Public Interface IMediaEventEx
        Function SetNotifyWindow(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal instanceData As IntPtr) As Integer
        Function GetEvent(ByRef code As EventCode, ByRef param1 As Integer, ByRef param2 As Integer, ByVal timeout As Integer) As Integer
        Function FreeEventParams(ByVal code As EventCode, ByVal param1 As Integer, ByVal param2 As Integer) As Integer
    End Interface

    Public Interface IVideoWindow
        Function put_Owner(ByVal owner As IntPtr) As Integer
        Function put_Visible(ByVal visible As OABool) As Integer
        Function put_WindowStyle(ByVal style As WindowStyle) As Integer
        Function SetWindowPosition(ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer) As Integer
        Function NotifyOwnerMessage(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Interface

    Public Class FilterGraph
        Implements IGraphBuilder, IMediaControl, IMediaEventEx, IVideoWindow

        Private ReadOnly filters As New List(Of IBaseFilter)

        Public Function AddFilter(ByVal filter As IBaseFilter, ByVal name As String) As Integer Implements IFilterGraph.AddFilter
            If filter Is Nothing Then Return E_POINTER
            filters.Add(filter)
            Return 0
        End Function

        Friend Function HasFilter(ByVal filter As IBaseFilter) As Boolean
            Return filters.Contains(filter)
        End Function

        Public Function Run() As Integer Implements IMediaControl.Run
            Return 0
        End Function

        Public Function [Stop]() As Integer Implements IMediaControl.Stop
            Return 0
        End Function

        Public Function StopWhenReady() As Integer Implements IMediaControl.StopWhenReady
            Return 0
        End Function

        Public Function SetNotifyWindow(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal instanceData As IntPtr) As Integer Implements IMediaEventEx.SetNotifyWindow
            Return 0
        End Function

        ''' <summary>
        ''' Always answers E_ABORT, which DirectShow returns when the timeout passes with no event,
        ''' so this graph never reports completion or an error.
        ''' </summary>
        Public Function GetEvent(ByRef code As EventCode, ByRef param1 As Integer, ByRef param2 As Integer, ByVal timeout As Integer) As Integer Implements IMediaEventEx.GetEvent
            Return E_ABORT
        End Function

        Public Function FreeEventParams(ByVal code As EventCode, ByVal param1 As Integer, ByVal param2 As Integer) As Integer Implements IMediaEventEx.FreeEventParams
            Return 0
        End Function

        Public Function put_Owner(ByVal owner As IntPtr) As Integer Implements IVideoWindow.put_Owner
            Return 0
        End Function

        Public Function put_Visible(ByVal visible As OABool) As Integer Implements IVideoWindow.put_Visible
            Return 0
        End Function

        Public Function put_WindowStyle(ByVal style As WindowStyle) As Integer Implements IVideoWindow.put_WindowStyle
            Return 0
        End Function

        Public Function SetWindowPosition(ByVal left As Integer, ByVal top As Integer, ByVal width As Integer, ByVal height As Integer) As Integer Implements IVideoWindow.SetWindowPosition
            Return 0
        End Function

        Public Function NotifyOwnerMessage(ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer Implements IVideoWindow.NotifyOwnerMessage
            Return 0
        End Function

        Friend Const E_POINTER As Integer = &H80004003
        Friend Const E_ABORT As Integer = &H80004004
    End Class

    Public Class CaptureGraphBuilder2
        Implements ICaptureGraphBuilder2

        Private graph As FilterGraph

        Public Function SetFiltergraph(ByVal graph As IGraphBuilder) As Integer Implements ICaptureGraphBuilder2.SetFiltergraph
            Me.graph = TryCast(graph, FilterGraph)
            Return If(Me.graph Is Nothing, FilterGraph.E_POINTER, 0)
        End Function

        ''' <summary>
        ''' Only checks that the source was added to the graph; unlike DirectShow, no pins are
        ''' connected and no renderer is built.
        ''' </summary>
        Public Function RenderStream(ByVal category As Guid, ByVal type As Guid, ByVal source As Object, ByVal compressor As IBaseFilter, ByVal renderer As IBaseFilter) As Integer Implements ICaptureGraphBuilder2.RenderStream
            If graph Is Nothing OrElse Not graph.HasFilter(TryCast(source, IBaseFilter)) Then Return VFW_E_NOT_IN_GRAPH
            Return 0
        End Function

        Private Const VFW_E_NOT_IN_GRAPH As Integer = &H8004025F
    End Class

    Public NotInheritable Class DsROTEntry
        Implements IDisposable

        Private graph As IFilterGraph

        Public Sub New(ByVal graph As IFilterGraph)
            Me.graph = graph
        End Sub

        ''' <summary>
        ''' Only drops the graph reference; DirectShowLib registers the graph in the Running Object
        ''' Table when constructed and revokes that entry here, which this stub never does.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            graph = Nothing
        End Sub
    End Class

End Namespace
