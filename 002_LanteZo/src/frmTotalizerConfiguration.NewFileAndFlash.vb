' Builds a new AccuNet network configuration file and saves device memory to flash. The file
' builder asks for a device count when none is set, hides all twenty device panels, caps the count
' at 20, and then writes the file and resizes the form. checkESN sets the shared ESNPresent flag.
' saveToFlash runs flshCnt, Write_flshWrite and flDirty in that order, with a 10-tick wait after
' each step, and resets TotalSeconds before and after.
#Region "Imports directives"
Imports System.IO.Ports
Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI
Imports Microsoft.VisualBasic.PowerPacks
#End Region



Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form


    Public Sub LoadNewAccuNetNetworkConfigurationFile()

        Dim X As Integer

        lblAccuNetConfigFileName.Text = AccuNetNetworkFileName
        txtAccuNetConfigFileName.Text = AccuNetNetworkFileName

        ' Val gives 0 for a cancelled or non-numeric entry, so no file is written; negative counts
        ' also skip writing.
        If TotalNumberOfAccunetDevices = 0 Then
            TotalNumberOfAccunetDevices = Val(InputBox("ENTER The Total Number Of AccuNet Devices for this network. (MAX=20)", "Configure A New AccuNet Network"))
        End If

        pnlTotalizerId1.Visible = False
        pnlTotalizerId2.Visible = False
        pnlTotalizerId3.Visible = False
        pnlTotalizerId4.Visible = False
        pnlTotalizerId5.Visible = False
        pnlTotalizerId6.Visible = False
        pnlTotalizerId7.Visible = False
        pnlTotalizerId8.Visible = False
        pnlTotalizerId9.Visible = False
        pnlTotalizerId10.Visible = False
        pnlTotalizerId11.Visible = False
        pnlTotalizerId12.Visible = False
        pnlTotalizerId13.Visible = False
        pnlTotalizerId14.Visible = False
        pnlTotalizerId15.Visible = False
        pnlTotalizerId16.Visible = False
        pnlTotalizerId17.Visible = False
        pnlTotalizerId18.Visible = False
        pnlTotalizerId19.Visible = False
        pnlTotalizerId20.Visible = False

        ' A count above the limit is clamped, so entering 25 writes 20 device lines.
        If TotalNumberOfAccunetDevices > 20 Then
            TotalNumberOfAccunetDevices = 20
        End If

        If TotalNumberOfAccunetDevices > 0 And TotalNumberOfAccunetDevices < 21 Then
            ' Output mode replaces any existing file with this name, and file number 1 must not
            ' already be open.
            FileOpen(1, AccuNetNetworkFileName, OpenMode.Output)
            PrintLine(1, "0")
            For X = 1 To TotalNumberOfAccunetDevices
                ' After the header line "0", three devices give the lines "1,1,0,---,---",
                ' "1,2,0,---,---" and "1,3,0,---,---".
                PrintLine(1, "1" + "," + X.ToString + "," + "0" + "," + "---" + "," + "---")
            Next
            FileClose(1)
            SetFormSize()

        End If

    End Sub

    ''' <summary>
    ''' Matches by substring, so any entry that contains ElecSerialNumber counts; an empty list
    ''' leaves ESNPresent False.
    ''' </summary>
    Private Sub checkESN()
        Dim sub_item As String
        For Each sub_item In AccuNetESNList
            If InStr(sub_item, ElecSerialNumber) Then
                ESNPresent = True
                Exit Sub
            End If
        Next
        ESNPresent = False
    End Sub
    ''' <summary>
    ''' Only GARVIDEX and AVC device types get prompt text; any other type is asked with an empty
    ''' message.
    ''' </summary>
    Public Sub saveToFlash()
        Dim DataUpdated As String = ""
        Dim response As Object
        TotalSeconds = 0

        If InStr(DeviceType, "GARVIDEX") Then
            DataUpdated = "Save Transmitter Memory To Flash?"
        ElseIf InStr(DeviceType, "AVC") Then
            DataUpdated = "Save Controller Memory To Flash?"
        End If

        If BypassMsgBoxPrompt = False Then
            response = openMessageForm(DataUpdated, PublicMessageOptions.YESNO, "Save RAM to FLASH")
            ' Only a response of 3 goes on to the save; every other response leaves the flash
            ' untouched.
            If response = 3 Then
                PollForData = False
                flshCnt()
                WaitTicker(10)
                ' FlashCount is read after flshCnt and its wait, so "9998" allows the write, while
                ' "9999" or higher shows the limit message instead.
                If Val(FlashCount) < 9999 Then
                    Write_flshWrite()
                    WaitTicker(10)
                    flDirty()
                    WaitTicker(10)

                    openMessageForm("Flash Updated", Nothing, "")
                Else
                    openMessageForm("The Number Of Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                End If
            End If
        Else
            ' With the prompt bypassed, the FlashCount limit check is skipped and PollForData is
            ' left unchanged.
            Call flshCnt()
            Call WaitTicker(10)
            Call Write_flshWrite()
            Call WaitTicker(10)
            Call flDirty()
            Call WaitTicker(10)
        End If
        TotalSeconds = 0


    End Sub

End Class
