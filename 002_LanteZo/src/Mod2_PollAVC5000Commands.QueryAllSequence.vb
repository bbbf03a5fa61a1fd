' Reads a device's full state by calling 85 query subs one after another in a fixed order, with a
' WaitTicker(20) call between each query and the next. Around each query slot it steps three
' progress bars that sit on three different forms, so all three advance by the same number of
' rounds. Every call is inline, so the sub returns only after the last query, the final bar round
' and the timer decision are done. At the end it starts the main form's polling timers unless the
' system window, the setpoint-selection window or a clone run is flagged as active, and then
' zeroes the connection bar.
Partial Module Mod2_PollAVC5000Commands

    ''' <summary>
    ''' Below, "count" means how many rounds of bar steps have run so far, taking Step as 1 and
    ''' starting from 0 as an example. Each bar is stepped 81 times and WaitTicker is called 82
    ''' times, always with 20. A query added later needs its own copy of the wait-and-step block, or
    ''' the bars will end short of the same final value.
    ''' </summary>
    Public Sub AVC5QueryAllCalls()

        ' The first query has no wait before it. In these first four blocks the bars are stepped
        ' after each query returns, so count 4 means all four of these queries have finished.
        AVC5_AiPoll_1()
        WaitTicker(20)
        ' PerformStep adds each bar's own Step to its Value and stops at Maximum. The three bars
        ' show the same position only if they share the same Step, Minimum and Maximum. For
        ' example, with Step 1 from 0 each bar reads 81 after the last round.
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()

        AVC5_AiPoll_2()
        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()

        AVC5_AiPoll_3()
        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()

        AVC5_AiPoll_4()
        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()


        '-----------------------------------------------------------------------------------------
        'AV8 Firmware Lite - New calls added in build 8.1A04
        WaitTicker(20)   'AV8 Firmware Lite
        ' Two WaitTicker(20) calls, with the fourth round of steps between them, separate
        ' AVC5_AiPoll_4 from this query. Every later pair of neighbouring queries is separated by
        ' a single wait.
        adjCfm()

        WaitTicker(20)
        ' From here on, each round of steps runs before the query it counts, so a count names the
        ' query about to be called. Count 5 comes just before rawHz.
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()

        ' rawHz is the only query in this stretch whose wait-and-step block comes after it on the
        ' following lines rather than right above it. The order is still the same: wait, step,
        ' then the next query.
        rawHz()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_version()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        actCh()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' Each _1 to _4 group below runs in ascending index order in adjacent blocks. AoCfg_1
        ' comes at count 8 and AoCfg_4 at count 11.
        AVC5_AoCfg_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_AoCfg_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_AoCfg_3()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_AoCfg_4()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' The aoPoll group runs at counts 12 to 15.
        AVC5_aoPoll_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aoPoll_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aoPoll_3()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aoPoll_4()


        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' The aoScale group runs at counts 16 to 19. After it, each block holds a single query,
        ' one more step each.
        AVC5_aoScale_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aoScale_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aoScale_3()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aoScale_4()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' bacBaud comes at count 20. Each single query from here to AVC5_cfmBiasSet adds one step,
        ' so cfmBiasSet is reached at count 58.
        bacBaud()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        bacDevId()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        bacStatus()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        cpuId()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        cpuPass()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        cpuType()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        eSn()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        fArea()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_filtc()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        flDirty()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_flow()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5pidFlow()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        flshCnt()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_flUnits()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' cfmCal_0 and cfmCal_1 run at counts 34 and 35. Unlike the _1 to _4 groups, this pair is
        ' indexed from 0.
        cfmCal_0()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        cfmCal_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ftune()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        mfrDate()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        modelString()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        tagString()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        usbStatus()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        maxCfm()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        fCut()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' lfecOn, lfecOff and lfecCut run back to back at counts 43, 44 and 45.
        lfecOn()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        lfecOff()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        lfecCut()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_diPoll()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_doSet()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' macAddr comes at count 48, and the settings queries that follow run from count 49
        ' (AVC5_flFact) to count 58 (AVC5_cfmBiasSet).
        macAddr()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_flFact()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_flPid()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cavSet()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_avSet()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_flSafeSet()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_actLimit()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_actOvr()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cfmAlrm()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_devAlrm()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cfmBiasSet()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' The aiScale group runs at counts 59 to 62, far from the AiPoll group at the top.
        AVC5_aiScale_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aiScale_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aiScale_3()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_aiScale_4()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' vlvId has only indices 1 and 2, at counts 63 and 64. The four cavSetName calls follow at
        ' counts 65 to 68.
        AVC5_vlvId_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_vlvId_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cavSetName_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cavSetName_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cavSetName_3()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_cavSetName_4()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_sashDef()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_purgeCfg()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' vavCfg is indexed from 0, like cfmCal, and runs at counts 71 to 74.
        AVC5_vavCfg_0()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_vavCfg_1()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_vavCfg_2()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_vavCfg_3()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' AVC5_EnrgConsAlrm at count 75 is the last query before the BACnet block. The five
        ' queries after it bring the count to 80 before the closing round.
        AVC5_EnrgConsAlrm()


        '----------------------------------------------------------------------------------------'
        ' Added queries for BACnet configuration.
        WaitTicker(20)
        ' The BACnet block keeps the same wait, step and query pattern as above. This first query
        ' comes at count 76.
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5_BACnetFHSetpoint()    ' First Heard Device Instance

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' diCfg0 comes at count 77, directly before diCfg1 at count 78, so the two indices run 0
        ' then 1 with nothing between them.
        AVC5diCfg0()    ' diCFG(0)?3,0 and diCFG(0)=4,0

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        AVC5diCfg1()    ' diCFG(1)?3,0 and diCFG(1)=4,0. Bacnet uses this analog value first, so this needs query must come before the others.

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        ' GetFirmwareVersion comes at count 79. sysInfo1AVC5 follows at count 80 as the last query
        ' of the sequence.
        GetFirmwareVersion()

        WaitTicker(20)
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()
        sysInfo1AVC5()


        'AV8 Firmware Lite - New calls added in build 8.1A04
        ' End changes
        '-----------------------------------------------------------------------------------------

        WaitTicker(20)
        ' This closing round runs after the last query has returned and is the 81st step of each
        ' bar. With Step 1 from 0, a bar whose Maximum is 81 fills exactly here, and a smaller
        ' Maximum is reached earlier and then holds.
        frmCommunications.pbAVCConnect.PerformStep()
        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
        frmAVC_System.DiskProgressBar.PerformStep()


        ' Or evaluates all three flags every time. If any one is True, no timer is touched here
        ' and each keeps whatever Enabled state it had before this sub ran. Only when all three
        ' are False are the timers switched on.
        If frmAVC_System.SystemOpen = True Or frmAVC_SelectSetpointInput.SelectSetpointOpen = True Or frmAVC_Main.isCloning Then
            'Disabled timers when system or select setpoint windows are active
        Else
            'Enable polling timers
            frmAVC_Main.tmrUpdateData.Enabled = True
            ' The strip-chart timer gets no Start() call. For the .NET timer classes that expose
            ' Enabled, setting it to True already starts the timer, so this line alone sets it
            ' running.
            frmAVC_Main.tmrUpdateStripChart.Enabled = True
            frmAVC_Main.tmrPollForActiveData.Enabled = True
            ' Start() sets Enabled to True, which these two timers already have from the lines
            ' above. The same pair of calls is used for both, so a change to one should be
            ' mirrored in the other.
            frmAVC_Main.tmrPollForActiveData.Start()
            frmAVC_Main.tmrUpdateData.Start()
        End If
        ' This runs on both branches of the If. Only the connection bar is reset, while the bars
        ' on the setpoint-selection and system forms keep their final values (81 in the Step 1
        ' example) until code elsewhere changes them.
        frmCommunications.pbAVCConnect.Value = 0

    End Sub


End Module
