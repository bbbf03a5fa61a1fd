Partial Module Mod2_PollAVC5000Commands
#Region "Rev 15 Main"
    ''' <summary>
    ''' Runs one polling cycle in fixed order, pausing WaitTime after every step, including the
    ''' last. With 16 pauses, a WaitTime of 10 ms adds at least 160 ms per cycle.
    ''' </summary>
    Public Sub AVC5_GetMeasuredData(ByVal WaitTime)
        AVC5_AiPoll_1()   'trigger flow for all ports
        WaitTicker(WaitTime)               'waits mSec between polling steps
        '
        AVC5_AiPoll_2()   'trigger aiPoll data conversion
        WaitTicker(WaitTime)
        AVC5_AiPoll_3()   'retrieves aiPoll data
        WaitTicker(WaitTime)
        ' Keep the four aiPoll steps in this order, since each uses what the one before triggered
        ' or retrieved.
        AVC5_AiPoll_4()    '  parse the aiPoll data and load the calibrated MeasXferArray data (with backflow)
        WaitTicker(WaitTime)
        AVC5_diPoll()     '  from PollTop
        WaitTicker(WaitTime)
        AVC5_doSet()      '  from PollTop
        WaitTicker(WaitTime)
        '
        rawHz()
        WaitTicker(WaitTime)
        AVC5_flow()
        WaitTicker(WaitTime)
        ' processes the three formats (GPH, SCFH, and SCCM) of 5 channels.
        '
        AVC5pidFlow()     ' processes the three formats (GPH, SCFH, and SCCM) of 5 channels.
        WaitTicker(WaitTime)
        '
        AVC5_cfmAlrm()    ' Retrieves the CtlrFlowFlags1, 2, and 3
        WaitTicker(WaitTime)
        AVC5_devAlrm()    'devFlag3 (only port 6)
        WaitTicker(WaitTime)
        AVC5_aoPoll_1()   ' from PollTop
        WaitTicker(WaitTime)
        '
        AVC5_aoPoll_2()   'Do output DAC conversion
        WaitTicker(WaitTime)
        AVC5_aoPoll_3()   'Do output DAC conversion
        WaitTicker(WaitTime)
        AVC5_aoPoll_4()   'Do output DAC conversion
        WaitTicker(WaitTime)
        flDirty()
        WaitTicker(WaitTime)

    End Sub

#End Region

End Module
