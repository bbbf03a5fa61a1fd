' Stand-in for DirectShowLib (DirectShow is Windows COM only). No video input device is found, and
' the COM filter graph classes cannot be created here: their constructors fail with "class not
' registered", as on a system without DirectShow.
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes

Namespace DirectShowLib

    Public NotInheritable Class DsError
        Private Sub New()
        End Sub

        Public Shared Sub ThrowExceptionForHR(ByVal hr As Integer)
            If hr < 0 Then Throw New COMException(GetErrorText(hr), hr)
        End Sub

        Public Shared Function GetErrorText(ByVal hr As Integer) As String
            Select Case hr
                Case 0
                    Return "No error."
                Case REGDB_E_CLASSNOTREG
                    Return "Class not registered: DirectShow is not available on this system."
                Case Is > 0
                    Return "Success code 0x" & hr.ToString("X8") & "."
                Case Else
                    Return "Error 0x" & hr.ToString("X8") & "."
            End Select
        End Function

        Friend Const REGDB_E_CLASSNOTREG As Integer = &H80040154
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
        Public Sub New()
            Throw New COMException(DsError.GetErrorText(DsError.REGDB_E_CLASSNOTREG), DsError.REGDB_E_CLASSNOTREG)
        End Sub
    End Class

    Public Class CaptureGraphBuilder2
        Public Sub New()
            Throw New COMException(DsError.GetErrorText(DsError.REGDB_E_CLASSNOTREG), DsError.REGDB_E_CLASSNOTREG)
        End Sub
    End Class

    Public NotInheritable Class DsROTEntry
        Implements IDisposable

        Private graph As IFilterGraph

        Public Sub New(ByVal graph As IFilterGraph)
            Me.graph = graph
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            graph = Nothing
        End Sub
    End Class

End Namespace
