Partial Module Mod3_PublicFunctions
#Region "Public Constants"
    'Input Key Check Construct
    Public Const AllowedCharactersNone = ""
    Public Const AllowedCharactersInt = "0123456789"
    Public Const AllowedCharactersFloat = "0123456789."
    Public Const AllowedCharactersIntPm = "-0123456789"
    Public Const AllowedCharactersSN = "0123456789ADFTV_adftv"
#End Region
#Region "Other Functions"

    'The following routine generated a wait delay 
    Public Sub WaitTicker(ByVal LapsTime)


        'This routine creates a time delay by counting elapsed milliseconds.

        Dim sw As New Stopwatch
        sw.Start()

        ' The test is strictly greater, so a LapsTime of 0 still waits at least 1 ms.
        Do Until sw.ElapsedMilliseconds > LapsTime
            ' DoEvents keeps the screen painting, but other event handlers can run during the
            ' wait.
            Application.DoEvents()
        Loop
        sw.Stop()

    End Sub

    ''' <summary>Waits the given number of seconds, keeping the screen painting.</summary>
    Public Sub Pause(ByVal Seconds As Double)
        WaitTicker(Seconds * 1000)
    End Sub

#End Region

#Region "Measured Flow Rate Averaging"
    Public Sub AverageTotalFlowCfm()
        'This routine stores the TotalFlowCfm's from the last 10
        'readings into an array. It then removes the largest
        'and smallest values and averages the remaining 8.
        'This is done to remove "0" flow due to data collisions.
        'Even though no data may be lost, this prevents a Sample/Read
        'problem from upsetting the averaging.
        Dim XCnt As Integer = 10
        ' Seeding the minimum high and the maximum at zero lets the first reading in the window
        ' replace both.
        Mod1_PublicVars.TotalFlowCfmAverageMin = 1000000
        Mod1_PublicVars.TotalFlowCfmAverageMax = 0
        Mod1_PublicVars.ActiveMeasuredValue(0) = Mod1_PublicVars.TotalFlowCfm
        Do Until XCnt <= 0
            ' Shifting from the top slot down moves each older reading one place before it is
            ' overwritten, so ActiveMeasuredValue needs indices 0 through 10.
            Mod1_PublicVars.ActiveMeasuredValue(XCnt) = Mod1_PublicVars.ActiveMeasuredValue(XCnt - 1)
            Mod1_PublicVars.TotalFlowCfmAverage += Mod1_PublicVars.ActiveMeasuredValue(XCnt)

            If Mod1_PublicVars.TotalFlowCfmAverageMax < Mod1_PublicVars.ActiveMeasuredValue(XCnt) Then
                Mod1_PublicVars.TotalFlowCfmAverageMax = Mod1_PublicVars.ActiveMeasuredValue(XCnt)
            End If

            If Mod1_PublicVars.TotalFlowCfmAverageMin > Mod1_PublicVars.ActiveMeasuredValue(XCnt) Then
                Mod1_PublicVars.TotalFlowCfmAverageMin = Mod1_PublicVars.ActiveMeasuredValue(XCnt)
            End If
            XCnt -= 1
        Loop
        ' Taking out one largest and one smallest value drops a single "0" collision reading from
        ' the sum.
        Mod1_PublicVars.TotalFlowCfmAverage -= Mod1_PublicVars.TotalFlowCfmAverageMax + Mod1_PublicVars.TotalFlowCfmAverageMin
        Mod1_PublicVars.TotalFlowCfmAverage /= 9
    End Sub
#End Region

#Region "Push Timer"

    Public Sub SetPushTimer()
        'Look at all channel checkboxes; ONLY if one is check-marked enable pushing
        If frmCommunications.cb1.Checked Or frmCommunications.cb2.Checked Or frmCommunications.cb3.Checked Or frmCommunications.cb4.Checked Or frmCommunications.cb5.Checked Then
            frmCommunications.tmrPush.Enabled = True 'Enable Pushing
        Else
            frmCommunications.tmrPush.Enabled = False 'Disable Pushing
        End If
    End Sub

#End Region

#Region "Date Conversion @UNIX 00:00:00 1/1/1970"

    'Get the time from the UNIX timestamp
    'Example: Dim uxDay As DateTime = UnixTimestampToDateTime(1193875861)
    Public Function UnixTimestampToDateTime(ByVal _UnixTimeStamp As Long) As DateTime
        ' The DateTime has no time zone, so the result is not shifted to local time; 86400 gives
        ' 1970-01-02 00:00:00.
        Dim UnixEpoch As New DateTime(1970, 1, 1, 0, 0, 0)
        Dim date_time As DateTime = UnixEpoch

        Return date_time.AddSeconds(_UnixTimeStamp)
    End Function

    'Get the UNIX timestamp from a date
    Public Function DateTimeToUnixTimestamp(ByVal _DateTime As DateTime) As Long
        Dim UnixEpoch As New DateTime(1970, 1, 1, 0, 0, 0)

        Dim TimeDiff As TimeSpan = _DateTime.Subtract(UnixEpoch)

        ' Fix truncates toward zero: 90.9 seconds gives 90 and -90.9 gives -90.
        Return Fix(TimeDiff.TotalSeconds)
    End Function

#End Region

#Region "KeyPressService"
    'Allow the user to press a character
    'belonging to character (char) set
    'Use: KeyPressService(sender, e, AllowedCharactersxxxx)
    Public Sub KeyPressService(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal charSet As String)
        'Enable #G code to be generated in pmCMD
        Mod1_PublicVars.ValidKeyPressed = True
        'allow only valid chars belonging to (charSet)'s set
        'and allow backspace character 
        If charSet.Contains(e.KeyChar) = False And e.KeyChar <> ChrW(Keys.Back) Then
            'disable #G code generation in pmCMD
            Mod1_PublicVars.ValidKeyPressed = False
            'Display an ERROR on unallowed character key press
            Beep()
            ' Handled stops the character reaching the control; backspace always passes, even with
            ' AllowedCharactersNone.
            e.Handled = True
        End If
    End Sub
#End Region

End Module
