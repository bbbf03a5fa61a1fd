Option Strict Off
Option Explicit On
Partial Module Mod8_AVCPublicFunctions


    ''' <summary>
    ''' Builds the result one character at a time with Mid. Each space becomes "_" and every other
    ''' character is copied, so "Set Point 1" becomes "Set_Point_1". Len of Nothing is 0, so a
    ''' Nothing input skips the loop and gives "". The String result is returned as an Object.
    ''' </summary>
    Public Function EnCode_String_Text(ByVal LineIn As Object) As Object
        Dim TmpString As String = ""
        Dim StartPos As Integer = 1
        Dim StopPos As Integer = Len(LineIn)
        Dim ScanLoopCount As Integer
        For ScanLoopCount = StartPos To StopPos
            If Mid(LineIn, ScanLoopCount, 1) = " " Then
                TmpString = TmpString & "_"
            Else
                TmpString = TmpString & Mid(LineIn, ScanLoopCount, 1)
            End If
        Next ScanLoopCount
        Return TmpString
    End Function
    ''' <summary>
    ''' Reverses EnCode_String_Text by turning every "_" back into a space. Underscores that were in
    ''' the text before encoding also become spaces, so "A_B C" encodes to "A_B_C" and decodes to "A
    ''' B C". The round trip is exact only for text that had no underscores.
    ''' </summary>
    Public Function DeCode_String_Text(ByVal LineIn As Object) As Object
        Dim TmpString As String = ""
        Dim StartPos As Integer = 1
        Dim StopPos As Integer = Len(LineIn)
        Dim ScanLoopCount As Integer
        For ScanLoopCount = StartPos To StopPos
            If Mid(LineIn, ScanLoopCount, 1) = "_" Then
                TmpString = TmpString & " "
            Else
                TmpString = TmpString & Mid(LineIn, ScanLoopCount, 1)
            End If
        Next ScanLoopCount
        Return TmpString
    End Function

    ''' <summary>
    ''' Keeps a 12-slot history in VelAvgPt(1..12), newest in slot 1, and writes a trimmed mean to
    ''' VelAvg. Each call drops slot 12, shifts slots 1..11 down one place and stores the current
    ''' AVC5_pidFlowFv reading in slot 1. It then subtracts one highest and one lowest value from
    ''' the sum of all 12 and divides by the 10 that are left. Slots not yet filled by earlier calls
    ''' still count in the sum with whatever they hold.
    ''' </summary>
    Public Sub CalcAverageVelocity()
        '******************************************************************************
        '**Dimensional Variables ******************************************************
        Dim ScanCount As Integer
        '******************************************************************************
        '******************************************************************************
        'Reset the Average Velocity Reading Variables
        '******************************************************************************
        VelAvgPtHigh = 0
        ' High is seeded at 0 and Low at 100000, so the search finds the real high and low of the
        ' 12 slots when the readings lie between 0 and 100000.
        VelAvgPtLow = 100000
        VelAvgPtTotal = 0

        'Shift data to clear that last value out as you will be adding a new value. This keeps only the most recent 12 pts to take into account.
        For ScanCount = 12 To 2 Step -1
            ' The copy runs from 12 down to 2 so each slot is read before it is overwritten.
            ' Running upward would copy slot 1 into every slot.
            VelAvgPt(ScanCount) = VelAvgPt(ScanCount - 1)
        Next

        'Put the most recent velocity pt into the first spot of the Average Velocity Array.
        VelAvgPt(1) = Val(AVC5_pidFlowFv)

        'Scan 12 pts of data. Average the velocity in the array. But, throw the High and the Low out of the Calculation of Average Array.
        For ScanCount = 1 To 12
            ' Only one high and one low are removed even when several slots tie. With two slots
            ' holding the lowest value 5, one 5 is taken out and the other stays in the total.
            If VelAvgPt(ScanCount) > VelAvgPtHigh Then VelAvgPtHigh = VelAvgPt(ScanCount)
            If VelAvgPt(ScanCount) < VelAvgPtLow Then VelAvgPtLow = VelAvgPt(ScanCount)
            ' For example, slots holding 10, 20, ..., 120 sum to 780. Removing 120 and 10 leaves
            ' 650, and 650 / 10 gives VelAvg 65. CInt rounds halves to the nearest even number, so
            ' 64.5 gives 64 and 65.5 gives 66.
            VelAvgPtTotal = VelAvgPtTotal + VelAvgPt(ScanCount)
        Next ScanCount

        'Calculate the 10 pt average velocity.
        VelAvg = CInt((VelAvgPtTotal - (VelAvgPtHigh + VelAvgPtLow)) / 10)
    End Sub

    ''' <summary>
    ''' Sets the three colour codes for the status display (1 blue, 2 green, 3 red) from the enable
    ''' settings and the bits of AVC5_pidFlowGalarmStatus. Each colour starts green and turns blue
    ''' when its alarms are disabled. Any of its status bits then overrides it to red, so a set bit
    ''' shows red even while that alarm is disabled.
    ''' </summary>
    Public Sub TestForAlarmCondition()
        '**Public Variables Affected *************************************************
        'VolumeAlarmColor
        'VelocityAlarmColor
        'SashAlarmColor
        '******************************************************************************

        '******************************************************************************
        'Set Normal Color for Controller Mode
        'Test For Controller Mode
        'Standby Mode = Blue, Communication Mode = Green, Alarm Mode = Red
        '******************************************************************************
        'Volume Alarm Condition Check
        '******************************************************************************
        VolumeAlarmColor = 2 'Green
        ' Blue needs both enable values to read as 0 through Val. A value that is not numeric also
        ' reads as 0.
        If (Val(AVC5_cfmAlrmEnabled) = 0 And Val(AVC5_devAlrmEnabled) = 0) Then VolumeAlarmColor = 1 'Blue
        ' Val returns a Double, which And converts to an integer before masking. Bits &H1, &H2 and
        ' &H4 drive the volume colour. For example, a status of 10 (&HA) has bits &H2 and &H8 set,
        ' so volume and velocity both turn red while sash keeps the colour set below.
        If (Val(AVC5_pidFlowGalarmStatus) And &H1&) Then VolumeAlarmColor = 3    'Red
        If (Val(AVC5_pidFlowGalarmStatus) And &H2&) Then VolumeAlarmColor = 3    'Red
        If (Val(AVC5_pidFlowGalarmStatus) And &H4&) Then VolumeAlarmColor = 3    'Red
        '******************************************************************************
        'Velocity Alarm Condition Check
        '******************************************************************************
        VelocityAlarmColor = 2 'Green
        If (Val(AVC5_vavCfg0FvAlarmEnable) = 0 And Val(AVC5_vavCfg0FvDevAlarmEnable) = 0) Then VelocityAlarmColor = 1 'Blue
        ' Bits &H8, &H10 and &H20 drive the velocity colour, tested the same way as the volume
        ' bits.
        If (Val(AVC5_pidFlowGalarmStatus) And &H8&) Then VelocityAlarmColor = 3    'Red
        If (Val(AVC5_pidFlowGalarmStatus) And &H10&) Then VelocityAlarmColor = 3    'Red
        If (Val(AVC5_pidFlowGalarmStatus) And &H20&) Then VelocityAlarmColor = 3    'Red
        '******************************************************************************
        'Sash Alarm Condition Check
        '******************************************************************************
        SashAlarmColor = 2 'Green
        ' AVC5_sashDefSashMode is compared as text, so only the exact string "0" counts here. The
        ' enable value goes through Val.
        If (AVC5_sashDefSashMode = "0" Or Val(AVC5_vavCfg0SashPositinAlarmEnable) = 0) Then SashAlarmColor = 1 'Blue
        ' Only bit &H40 drives the sash colour. No bit above &H40 is tested by any of the three
        ' checks.
        If (Val(AVC5_pidFlowGalarmStatus) And &H40&) Then SashAlarmColor = 3    'Red
    End Sub

    ''' <summary>
    ''' Decides TestForKeyBypass for the given serial number. A Select Case first sets the flag for
    ''' three built-in serial numbers. When a connection is available, the list file is then
    ''' downloaded fresh into the startup folder, and any local copy is read line by line. The flag
    ''' is reset to False before that read whether or not the file exists, so a built-in match
    ''' survives only when an exception skips the reset. The second Try repeats the download and
    ''' read whenever a connection is available.
    ''' </summary>
    Public Sub CheckForKeyBypass(ByVal InsightSerialNumber As Object)
        '******************************************************************************
        '**Dimensional Variables ******************************************************
        Dim IniFileName As String
        Dim TmpString2 As Object
        Dim AccessString As String
        Dim TmpString3 As String
        '******************************************************************************
        Try
            'test if DSP Serial Number presently matches known DSP
            Select Case InsightSerialNumber
                ' A serial number that is not listed leaves TestForKeyBypass at the value it had
                ' before the call.
                Case "76487-0103" 'Test Controller
                    TestForKeyBypass = True
                Case "00326-A389" 'DP #1 Hot Laminar
                    TestForKeyBypass = True
                Case "00326-A060" 'DP #2 Hot Laminar
                    TestForKeyBypass = True
                Case Else

            End Select
            '******************************************************************************
            'get the list of key bypass serial numbers
            If IsConnectionAvailable() Then
                ' DownloadFile without an overwrite argument fails when the target exists, so the
                ' old copy is deleted first. If the download throws, the Catch runs and this
                ' block's reset and read are skipped.
                IniFileName = Application.StartupPath & "\CFKB.isn"
                If My.Computer.FileSystem.FileExists(IniFileName) = True Then
                    My.Computer.FileSystem.DeleteFile(IniFileName)
                End If
                My.Computer.Network.DownloadFile("http://www.vendor-support.example/software/CFKB.isn", IniFileName)
            End If

            ' From here the flag depends only on the file. It starts False, becomes True when any
            ' line matches, and no later line sets it back to False.
            TestForKeyBypass = False
            IniFileName = Application.StartupPath & "\CFKB.isn"
            'Open requested file
            If My.Computer.FileSystem.FileExists(IniFileName) = True Then
                ' File number 5 is shared by LineInput and EOF below. The parameterless FileClose
                ' closes every file opened through FileOpen, not just number 5.
                FileOpen(5, IniFileName, OpenMode.Input, OpenAccess.Default)
                Do
                    '******************************************************************************
                    'Decode String To Text
                    '******************************************************************************
                    TmpString2 = LineInput(5)
                    ' Each line is unscrambled before it is compared. A line matches when the
                    ' decoded text contains the serial number anywhere or equals it exactly.
                    AccessString = Unscramble(TmpString2)
                    If InStr(AccessString, InsightSerialNumber) Then
                        TestForKeyBypass = True
                    End If

                    If InsightSerialNumber = AccessString Then
                        TestForKeyBypass = True
                    End If
                    '******************************************************************************
                    If EOF(5) Then
                        ' EOF is checked after a line is handled, so the last line is still
                        ' compared. In an empty file the first LineInput throws, and the Catch
                        ' handles it.
                        FileClose()
                        Exit Do
                    End If
                Loop
            End If
            '******************************************************************************
            '**Error Routine **************************************************************
        Catch ex As Exception
            ' Closing all files releases file number 5 if the read failed midway. With
            ' DebugModeFlag off the failure shows nothing, and the flag keeps whatever value it
            ' had reached.
            FileClose()
            '--------------------
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
            '--------------------
        End Try
        '******************************************************************************
        Try
            ' This block downloads and reads again only when a connection is available; otherwise
            ' the first block's result stands. Here the reset to False comes after the download,
            ' so a failed download also leaves the first block's result.
            If IsConnectionAvailable() Then
                IniFileName = Application.StartupPath & "\CFKB.isn"
                If My.Computer.FileSystem.FileExists(IniFileName) = True Then
                    My.Computer.FileSystem.DeleteFile(IniFileName)
                End If
                My.Computer.Network.DownloadFile("http://www.vendor-support.example/software/CFKB.isn", IniFileName)
                TestForKeyBypass = False
                IniFileName = Application.StartupPath & "\CFKB.isn"
                'Open requested file
                If My.Computer.FileSystem.FileExists(IniFileName) = True Then
                    FileOpen(5, IniFileName, OpenMode.Input, OpenAccess.Default)
                    Do
                        '******************************************************************************
                        'Decode String To Text
                        '******************************************************************************
                        TmpString3 = LineInput(5)
                        AccessString = Unscramble(TmpString3)
                        If InStr(AccessString, InsightSerialNumber) Then
                            TestForKeyBypass = True
                        End If
                        ' Uses the same two tests as the first block, with the raw line
                        ' unscrambled a second time for the equality test.
                        If InsightSerialNumber = Unscramble(TmpString3) Then
                            TestForKeyBypass = True
                        End If
                        '******************************************************************************
                        If EOF(5) Then
                            FileClose()
                            Exit Do
                        End If
                    Loop
                End If
            Else

            End If
        Catch ex As Exception
            '--------------------
            FileClose()
            ' As in the first block, debug mode shows the message and stack trace, and otherwise
            ' the error passes without notice.
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
            '--------------------
        End Try
    End Sub
    ''' <summary>
    ''' Shows the service bulletin message when Val(FirmwareLevelTest) is at least 5002000000 and
    ''' below 5002005000. So 5002004999 shows it and 5002005000 does not. A level that Val reads as
    ''' 0 never shows it, and the function always returns 0.
    ''' </summary>
    Public Function CheckForVersionServiceBulletin(ByVal NumberOfServiceBulletins As Object) As Integer
        '******************************************************************************
        'Check if Service Bulletin Should be Looked At
        '******************************************************************************

        '******************************************************************************
        'SB-008 in Control 5.2.000 to 5.2.004 starts with 5x002x000
        If Val(FirmwareLevelTest) >= 5002000000 And Val(FirmwareLevelTest) < 5002005000 Then
            MsgBox("CONTROLLER FIRMWARE UPDATE IS REQUIRED     " & vbCrLf & vbCrLf & "Please Contact Your Local Valdarel Representative     " & vbCrLf & vbCrLf & "                               Or                          " & vbCrLf & vbCrLf & " Valdarel Field Service Support at: 555-010-0199     " & vbCrLf & vbCrLf & "                 Reference Code: SB-008            ", MsgBoxStyle.Exclamation, "Service Bulletin 008")
        End If
        Return 0

    End Function
    ''' <summary>
    ''' Converts both arguments with Convert.ToDateTime and subtracts the start from the end, so an
    ''' end before the start gives negative counts. "Days" uses TimeSpan.Days, the whole-day part,
    ''' and the other units truncate the total toward zero. For a span of 1 day 6 hours 30 minutes,
    ''' Days gives 1, Hours 30, Minutes 1830 and Seconds 109800. An unknown TimePeriod or a failed
    ''' conversion returns "".
    ''' </summary>
    Public Function CalculateTimeBetweenDates(ByVal StartDate As Object, ByVal EndDate As Object, ByVal TimePeriod As Object) As Object
        Dim DaysCalculated As String = ""
        Try
            Dim TempStartDate As Date = Convert.ToDateTime(StartDate)
            Dim TempEndDate As Date = Convert.ToDateTime(EndDate)
            Dim DifferenceTime As TimeSpan = TempEndDate.Subtract(TempStartDate)
            Select Case TimePeriod
                Case "Days"
                    ' The number becomes a String on assignment because DaysCalculated is a String
                    ' and Option Strict is Off.
                    DaysCalculated = Convert.ToInt32(DifferenceTime.Days)
                Case "Hours"
                    DaysCalculated = Convert.ToInt64(Math.Truncate(DifferenceTime.TotalHours))
                Case "Minutes"
                    DaysCalculated = Convert.ToInt64(Math.Truncate(DifferenceTime.TotalMinutes))
                Case "Seconds"
                    DaysCalculated = Convert.ToInt64(Math.Truncate(DifferenceTime.TotalSeconds))
            End Select
            Return DaysCalculated
        Catch ex As Exception
            ' A failure in either date conversion happens before any assignment, so the final
            ' Return gives back "".
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
        Return DaysCalculated
    End Function
End Module
