Option Strict Off
Option Explicit On


''' <summary>
''' A named controller query: the key its reply carries, the request sent for it, and the fields
''' after "=" in the last reply that carried the key ("" until then).
''' </summary>
Public Class AVC5PollCommand
    Public ReadOnly Name As String
    Public ReadOnly Command As String
    Public ReadOnly Request As String
    Friend Results As String = ""

    Public Sub New(ByVal Name As String, ByVal Command As String, ByVal Request As String)
        Me.Name = Name
        Me.Command = Command
        Me.Request = Request
    End Sub

    Public Function getResults() As String
        Return Results
    End Function
End Class

''' <summary>
''' The named queries, looked up by name, and the routines that run them over the active link.
''' </summary>
Module mod1_AVCPolllingTable
    Private ReadOnly pollCommands As New Dictionary(Of String, AVC5PollCommand)(StringComparer.OrdinalIgnoreCase) From {
        {"AVC5profinfoProductNumber", New AVC5PollCommand("AVC5profinfoProductNumber", "profinfo", "profinfo=1")}
    }

    Public Function getpollCommandByName(ByVal Name As String) As AVC5PollCommand
        Return pollCommands(Name)
    End Function

    ''' <summary>
    ''' Sends the query through frmCommunications.PollData and keeps the reply's fields when the
    ''' reply carries the query's key; otherwise the last results stay.
    ''' </summary>
    Public Sub PollAVCunit(ByVal PollCommand As AVC5PollCommand)
        Dim reply As String = frmCommunications.PollData(PollCommand.Command, PollCommand.Request)
        Dim keyAt As Integer = InStr(reply, PollCommand.Command & "=")
        If keyAt > 0 Then
            PollCommand.Results = Trim(Split(Mid(reply, keyAt + Len(PollCommand.Command) + 1), vbCr)(0))
        End If
    End Sub

    ''' <summary>
    ''' True once no dashboard polling cycle is running, so a caller may use the link. Pending
    ''' events run first, so a cycle in progress can finish.
    ''' </summary>
    Public Function ActivePollingCycle() As Boolean
        Application.DoEvents()
        Return PollForDataCompleted Or Not PollForData
    End Function
End Module
