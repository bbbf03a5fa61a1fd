' Parses saved configuration text line by line. Each line is split at commas and equal signs, and
' its first word picks a branch by substring test, so the first ElseIf whose key appears anywhere
' in that word handles the line. Two passes share the same scramble detection and dispatch. The
' first reads a file through file number 1 and fills form text boxes and User_ globals. The second
' loads a whole text into memory, through file number 2 or from a resource, and reads back the
' text boxes the first pass filled. frmConverter supplies the factory-file choice and receives the
' interrupt flag.
Partial Module SaveAndLoadFunctions

    ''' <summary>
    ''' Reads UserFilePath on file number 1 into the GARVIDEX3 fields and User_ globals, then parses the
    ''' chosen factory file (FactoryFilePath) or else the GARVIDEX6000_Default resource into the GARVIDEX6 fields and Factory_ globals. The user pass must
    ''' finish first, because the default pass copies most GARVIDEX6 text from the GARVIDEX3 fields.
    ''' </summary>
    Friend Sub GARVIDEXLoadFile() ' Load an existing config file for editing
        ' This is used to process the data within a .avc, .garvidex or .avx file

        Dim lines() As String

        ' unscrambled is decided from the raw first line and then holds for the whole file. For
        ' example, a first line "version=v8.0,..." sets firstLine False and leaves unscrambled
        ' False for every line, while a first line without "version" sets it True and nothing in
        ' the loop resets it.
        Dim unscrambled As Boolean = False
        ' firstLine stays True until a raw line containing "version" is read, but by then
        ' unscrambled is already fixed, so it only matters on the first line.
        Dim firstLine As Boolean = True
        ' The file is read through the fixed file number 1 with the Visual Basic runtime file
        ' functions, and the Finally below closes it however the loop ends.
        FileOpen(1, UserFilePath, OpenMode.Input)
        Try
        While Not EOF(1)

            ' Get a line from the file
            Dim line As String = LineInput(1)
            Dim words() As String

            ' Unscramble the file if its first line has no version
            If Not line.Contains("version") And firstLine Then
                ' The test looks at the raw line, before any unscrambling. And evaluates both
                ' sides, so Contains runs on every line.
                unscrambled = True
            Else
                If firstLine Then firstLine = False
            End If

            If unscrambled = True Then
                ' Once unscrambled is True, the first line and every later one go through
                ' Unscramble before the split, including a later raw line that does contain
                ' "version".
                line = Unscramble(line)
            End If

            ' Split the line into words at commas and equal signs
            words = line.Split(New Char() {",", "="})

            With (frmGARVIDEXConverter)

                ' Only IndexOutOfRangeException is absorbed. A line with too few fields keeps
                ' whatever was assigned before the missing index. For example, "lfecOn=5,6" sets
                ' lfecOn1 and lfecOn2 and leaves 3 and 4 as they were. A blank line splits to one
                ' empty word and matches nothing. A non-numeric value given to CInt or CDbl raises
                ' an exception this Try does not catch, and that exception leaves the Sub after
                ' FileClose(1) runs in the Finally below.
                Try

                    ' Global info
                    If words(0).Contains("version") Then
                        ' The check is a substring test, so version text containing "v8.0", such
                        ' as "v8.0.2", is accepted. A version line with no second word raises
                        ' IndexOutOfRangeException here and is skipped by the Catch below.
                        If Not words(1).Contains("v8.0") Then
                            MsgBox("File format does not match file extension! This will produce an invalid configuration file. Please load a correctly formatted file.", MsgBoxStyle.Critical, "Incorrect File Format")
                            ' interruptLoad on frmConverter is the only trace this Sub leaves of
                            ' the rejection. It is set here and never cleared in this Sub.
                            frmConverter.interruptLoad = True

                            ' The file is closed here before the exit.
                            ' The default pass below is also skipped, so the GARVIDEX6 fields and
                            ' Factory_ globals keep their previous values.
                            FileClose(1)
                            Exit Sub
                        End If
                        ' The version line carries three values after the key:
                        ' "version=v8.0,date,disp" puts "v8.0" in words(1), the date text in
                        ' words(2) and the display version in words(3).
                        .tbGARVIDEX3_TransmitterVersion.Text = words(1)
                        User_BoardVersion = words(1)
                        .tbGARVIDEX3_CompileDate.Text = words(2)
                        User_CompileDate = words(2)
                        .tbGARVIDEX3_DisplayVersion.Text = words(3)
                        User_DisplayVersion = words(3)
                    ElseIf words(0).Contains("cpuId") Then
                        .tbGARVIDEX3_CpuIdNumber.Text = words(1)
                        User_CpuIdNumber = words(1)
                    ElseIf words(0).Contains("cpuType") Then
                        .tbGARVIDEX3_CpuType.Text = words(1)
                        User_CpuPassword = words(1)

                        ' Bluetooth Info
                    ElseIf words(0).Contains("baPoll") Or words(0).Contains("macAddr") Then ' "macAddr" is used internaly @ factory for all Bluetooth related variables
                        ' Both key spellings feed the same field and global, so if a file has both
                        ' lines the later one wins.
                        .tbGARVIDEX3_macAddress.Text = words(1)
                        User_macAddress = words(1)

                        ' Device
                    ElseIf words(0).Contains("tagString") Then
                        .tbGARVIDEX3_DevTagString.Text = words(1)
                        User_DevTagString = words(1)
                    ElseIf words(0).Contains("modelString") Then
                        .tbGARVIDEX3_DevModelString.Text = words(1)
                        ' parseGARVIDEXModelNumber runs with the text box value just set, before
                        ' User_DevModelString is updated on the next line.
                        Call parseGARVIDEXModelNumber(.tbGARVIDEX3_DevModelString.Text)
                        User_DevModelString = words(1)
                    ElseIf words(0).Contains("mfrDate") Then
                        .tbGARVIDEX3_DevMfrDate.Text = words(1)
                        User_DevMfrDate = words(1)
                    ElseIf words(0).Contains("bacDevId") Then
                        .tbGARVIDEX3_BACnetDeviceId.Text = words(1)
                        ' CInt rounds fractional text to the nearest integer, with halves going to
                        ' the even number, so "12.5" becomes 12 and "13.5" becomes 14, while the
                        ' text box keeps the original text.
                        User_BACnetDeviceId = CInt(words(1))
                    ElseIf words(0).Contains("eSn") Then
                        .tbGARVIDEX3_ElecSerialNumber.Text = words(1)
                        User_eSn = words(1)
                    ElseIf words(0).Contains("actCh") Then
                        .tbGARVIDEX3_ActiveChannels.Text = words(1)
                        User_ActiveChannels = words(1)

                        ' Analog Output Scaling & Configuration
                    ElseIf words(0).Contains("aoScale") Then
                        ' Only words(1) is trimmed, so "aoScale= 1,..." shows "1"; the later words
                        ' are stored exactly as split, spaces included.
                        words(1) = words(1).Trim
                        .tbGARVIDEX3_aoScale1.Text = words(1)
                        .tbGARVIDEX3_aoScale1FullScaleOutput.Text = words(2)
                        .tbGARVIDEX3_aoScale1Cal1x.Text = words(3)
                        .tbGARVIDEX3_aoScale1Cal1y.Text = words(4)
                        .tbGARVIDEX3_aoScale1Cal2x.Text = words(5)
                        .tbGARVIDEX3_aoScale1Cal2y.Text = words(6)
                        .tbGARVIDEX3_aoScale1MinOutput.Text = words(7)
                        .tbGARVIDEX3_aoScale1MaxOutput.Text = words(8)
                    ElseIf words(0).Contains("aoCfg") Then
                        ' As with aoScale, only the first value is trimmed, and this key fills
                        ' text boxes only, with no User_ global.
                        words(1) = words(1).Trim
                        .tbGARVIDEX3_AoCfg1.Text = words(1)
                        .tbGARVIDEX3_AoCfg1Units.Text = words(2)
                        .tbGARVIDEX3_AoCfg1Mode.Text = words(3)
                        .tbGARVIDEX3_AoCfg1UserSetting.Text = words(4)

                        ' LFEC Scheduling
                    ElseIf words(0).Contains("lfecCut") Then
                        .tbGARVIDEX3_LFECCutDisable_1_2.Text = words(1)
                        ' CDbl parses with the current culture's number format. A decimal comma
                        ' cannot survive in a value, since the split above already cut the line at
                        ' every comma.
                        User_LFECCutDisable1_2 = CDbl(words(1))
                        .tbGARVIDEX3_LFECCutEnable_1_2.Text = words(2)
                        User_LFECCutEnable1_2 = CDbl(words(2))
                        .tbGARVIDEX3_LFECCutDisable_3_4.Text = words(3)
                        User_LFECCutDisable3_4 = CDbl(words(3))
                        .tbGARVIDEX3_LFECCutEnable_3_4.Text = words(4)
                        User_LFECCutEnable3_4 = CDbl(words(4))
                        .tbGARVIDEX3_HzToDisableLFEC1SideFlow.Text = words(5)
                        User_HzToDisableLFEC1SideFlow = CDbl(words(5))
                        .tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.Text = words(6)
                        User_ValvePercentToDisableLFEC1SideFlow = CDbl(words(6))

                    ElseIf words(0).Contains("lfecOn") Then
                        .tbGARVIDEX3_lfecOn1.Text = words(1)
                        ' lfecOn and lfecOff values go through CInt, while the lfecCut values
                        ' above go through CDbl. None of these three keys contains another, so
                        ' branch order does not change which one matches.
                        User_lfecOn1 = CInt(words(1))
                        .tbGARVIDEX3_lfecOn2.Text = words(2)
                        User_lfecOn2 = CInt(words(2))
                        .tbGARVIDEX3_lfecOn3.Text = words(3)
                        User_lfecOn3 = CInt(words(3))
                        .tbGARVIDEX3_lfecOn4.Text = words(4)
                        User_lfecOn4 = CInt(words(4))
                    ElseIf words(0).Contains("lfecOff") Then
                        .tbGARVIDEX3_lfecOff1.Text = words(1)
                        User_lfecOff1 = CInt(words(1))
                        .tbGARVIDEX3_lfecOff2.Text = words(2)
                        User_lfecOff2 = CInt(words(2))
                        .tbGARVIDEX3_lfecOff3.Text = words(3)
                        User_lfecOff3 = CInt(words(3))
                        .tbGARVIDEX3_lfecOff4.Text = words(4)
                        User_lfecOff4 = CInt(words(4))

                        ' Airflow & Calibration Info
                    ElseIf words(0).Contains("adjCfm") Then ' CFM zero calibration offset
                        ' words(1) and words(2) fill adjCfm0 and adjCfm1. A line with one value
                        ' sets adjCfm0 and then stops at the missing index.
                        .tbGARVIDEX3_adjCfm0.Text = words(1)
                        User_adjCfm0 = CDbl(words(1))
                        .tbGARVIDEX3_adjCfm1.Text = words(2)
                        User_adjCfm1 = CDbl(words(2))
                    ElseIf words(0).Contains("cfmCal") Then

                        ' The first value picks which calibration set the line fills, so it is
                        ' trimmed before the Select Case; without the trim " 0" would match
                        ' neither case.
                        words(1) = words(1).Trim
                        ' Trace: "cfmCal=1,10,200,60,900" fills CfmCal1 with 1, low Hz 10, low CFM
                        ' 200, high Hz 60 and high CFM 900. A first value other than "0" or "1"
                        ' matches no Case, and the line changes nothing.
                        Select Case words(1)

                            Case "0"
                                .tbGARVIDEX3_CfmCal0.Text = words(1)
                                User_CfmCal0 = CInt(words(1))
                                .tbGARVIDEX3_CfmCal0Ch1_2LowHz.Text = words(2)
                                User_CfmCal0Ch1_2LowHz = CInt(words(2))
                                .tbGARVIDEX3_CfmCal0Ch1_2LowCfm.Text = words(3)
                                User_CfmCal0Ch1_2LowCfm = CInt(words(3))
                                .tbGARVIDEX3_CfmCal0Ch1_2HighHz.Text = words(4)
                                User_CfmCal0Ch1_2HighHz = CInt(words(4))
                                .tbGARVIDEX3_CfmCal0Ch1_2HighCfm.Text = words(5)
                                User_CfmCal0Ch1_2HighCfm = CInt(words(5))
                            Case "1"
                                .tbGARVIDEX3_CfmCal1.Text = words(1)
                                User_CfmCal1 = CInt(words(1))
                                .tbGARVIDEX3_CfmCal1Ch3_4LowHz.Text = words(2)
                                User_CfmCal1Ch3_4LowHz = CInt(words(2))
                                .tbGARVIDEX3_CfmCal1Ch3_4LowCfm.Text = words(3)
                                User_CfmCal1Ch3_4LowCfm = CInt(words(3))
                                .tbGARVIDEX3_CfmCal1Ch3_4HighHz.Text = words(4)
                                User_CfmCal1Ch3_4HighHz = CInt(words(4))
                                .tbGARVIDEX3_CfmCal1Ch3_4HighCfm.Text = words(5)
                                User_CfmCal1Ch3_4HighCfm = CInt(words(5))
                        End Select
                    ElseIf words(0).Contains("maxCfm") Then
                        .tbGARVIDEX3_maxCfm1_2.Text = words(1)
                        User_maxCfm1_2 = CDbl(words(1))
                        .tbGARVIDEX3_maxCfm3_4.Text = words(2)
                        User_maxCfm3_4 = CDbl(words(2))
                    ElseIf words(0).Contains("fArea") Then ' Front (Entrance) area of duct
                        .tbGARVIDEX3_DuctArea.Text = words(1)
                        User_DuctArea = CDbl(words(1))
                    ElseIf words(0).Contains("fCut") Then
                        ' fCut carries four values: the two cutoff ratios for pairs 1_2 and 3_4,
                        ' then the two minimum frequencies in the same pair order.
                        .tbGARVIDEX3_Hi_LoCutoffRatio1_2.Text = words(1)
                        User_Hi_LoCutoffRatio1_2 = CDbl(words(1))
                        .tbGARVIDEX3_Hi_LoCutoffRatio3_4.Text = words(2)
                        User_Hi_LoCutoffRatio3_4 = CDbl(words(2))
                        .tbGARVIDEX3_MinFreq1_2.Text = words(3)
                        User_MinFreq1_2 = CDbl(words(3))
                        .tbGARVIDEX3_MinFreq3_4.Text = words(4)
                        User_MinFreq3_4 = CDbl(words(4))
                    ElseIf words(0).Contains("filtc") Then
                        ' filtc and flUnits fill only text boxes; this pass writes no User_ global
                        ' for them.
                        .tbGARVIDEX3_CfmFilter.Text = words(1)
                        .tbGARVIDEX3_Ao1Filter.Text = words(2)
                    ElseIf words(0).Contains("flUnits") Then
                        .tbGARVIDEX3_flUnitsBacnet.Text = words(1)
                        .tbGARVIDEX3_flUnitsDisplay.Text = words(2)

                        ' Ftune Info
                    ElseIf words(0).Contains("ftune") Then
                        .tbGARVIDEX3_FtuneFilterMax.Text = words(1)
                        User_FtunFilterMax = CDbl(words(1))
                        .tbGARVIDEX3_FtunefAtFilterMax.Text = words(2)
                        User_FtunefAtFilterMax = CDbl(words(2))

                        ' BACnet
                    ElseIf words(0).Contains("bacBaud") Then
                        ' Because the line is split at commas, an object name containing a comma
                        ' is cut: only its first part reaches words(2), and the rest shifts into
                        ' the description slot.
                        .tbGARVIDEX3_BACnetSpeed.Text = words(1)
                        User_BACnetSpeed = words(1)
                        .tbGARVIDEX3_BACnetDeviceObjectName.Text = words(2)
                        User_BACnetDeviceObjectName = words(2)
                        .tbGARVIDEX3_BACnetDeviceObjectDescription.Text = words(3)
                        User_BACnetDeviceObjectDescription = words(3)

                        ' ABS Flash Count
                    ElseIf words(0).Contains("flshCnt") Then
                        .tbGARVIDEX3_FlashCount.Text = words(1)
                        User_FlashCount = CInt(words(1))
                    End If
                Catch ex As IndexOutOfRangeException

                End Try
            End With

        End While

        Finally
            ' File number 1 is released here, before the second source is opened.
            FileClose(1)
        End Try
        ' The second source is the file at FactoryFilePath when frmConverter's factory list box
        ' holds any item, otherwise the embedded GARVIDEX6000_Default resource. Only the item
        ' count is checked.
        If frmConverter.lboFactoryFile.Items.Count > 0 Then
            FileOpen(2, FactoryFilePath, OpenMode.Input)
            ' LOF gives the file length, so InputString reads the whole file at once. Splitting
            ' only at carriage return leaves the line feed of each CR LF pair at the start of the
            ' next line, which the Contains tests below still match through. File 2 stays open
            ' until the FileClose after the loop.
            lines = InputString(2, LOF(2)).Split(New Char() {Chr(13)})
        Else
            ' The resource text is split the same way, so both sources go through the same loop
            ' below.
            lines = My.Resources.GARVIDEX6000_Default.Split(New Char() {Chr(13)})
        End If

        ' Both flags are reset because the first pass may have left unscrambled True or firstLine
        ' False. The second source decides its own scrambling from its own first line.
        unscrambled = False
        firstLine = True
        ' No version check is made in this pass; the version branch below accepts whatever version
        ' text the second source holds.
        For Each line As String In lines
            Dim words() As String

            ' Unscramble the file if its first line has no version
            If Not line.Contains("version") And firstLine Then
                unscrambled = True
            Else
                If firstLine Then firstLine = False
            End If

            If unscrambled = True Then
                line = Unscramble(line)
            End If

            ' Split the line into words at commas and equal signs
            words = line.Split(New Char() {",", "="})

            ' This is the same form instance as in the first pass, so the GARVIDEX3 text boxes
            ' read below are the ones just filled.
            With (frmGARVIDEXConverter)
                Try
                    ' Global info
                    If words(0).Contains("version") Then
                        ' Version, compile date, display version, CPU fields, bleConfig1, AccuNet
                        ' id, model, manufacture date and demoMode show the default's own values
                        ' on the GARVIDEX6 screen. None of these is copied from the user file.
                        .tbGARVIDEX6_TransmitterVersion.Text = words(1)
                        Factory_BoardVersion = words(1)
                        .tbGARVIDEX6_CompileDate.Text = words(2)
                        Factory_CompileDate = words(2)
                        .tbGARVIDEX6_DisplayVersion.Text = words(3)
                        Factory_DisplayVersion = words(3)
                    ElseIf words(0).Contains("cpuId") Then
                        .tbGARVIDEX6_CpuIdNumber.Text = words(1)
                        Factory_CpuIdNumber = words(1)
                    ElseIf words(0).Contains("cpuType") Then
                        .tbGARVIDEX6_CpuType.Text = words(1)
                        Factory_CpuPassword = words(1)
                    ElseIf words(0).Contains("bleConfig1") Then
                        .tbGARVIDEX6_BTTagNumber.Text = words(1)
                        Factory_BTTagNumber = words(1)
                        .tbGARVIDEX6_bleEnabled.Text = words(2)
                        Factory_bleEnabled = words(2)
                        .tbGARVIDEX6_bleConfigured.Text = words(3)
                        Factory_bleConfigured = words(3)
                        .tbGARVIDEX6_bleRequestsTimeout.Text = words(4)
                        Factory_bleRequestsTimeout = words(4)
                        .tbGARVIDEX6_resetBluetoothTimeout.Text = words(5)
                        Factory_resetBluetoothTimeout = words(5)
                        ' Air Link
                    ElseIf words(0).Contains("baPoll") Or words(0).Contains("macAddr") Then ' "macAddr" is used internally @ factory for all bluetooth related variables
                        ' From here on most GARVIDEX6 text boxes copy the GARVIDEX3 text just loaded, while
                        ' the Factory_ globals take the default's values, so screen and globals
                        ' differ for these keys. The GARVIDEX3 fields are never cleared in this Sub, so
                        ' a key missing from the user file carries over whatever that field held
                        ' before this load.
                        .tbGARVIDEX6_macAddress.Text = .tbGARVIDEX3_macAddress.Text
                        Factory_macAddress = words(1)
                    ElseIf words(0).Contains("AimAccunetId") Then
                        .tbGARVIDEX6_AccuNetId.Text = words(1)
                        Factory_AccunNetId = words(1)

                        ' Device
                    ElseIf words(0).Contains("tagString") Then
                        ' The GARVIDEX6 box copies the user's value only when the second source
                        ' has a tagString line. If it lacks one, the box keeps its earlier value
                        ' whatever the user file held, and the same holds for every copied key
                        ' below.
                        .tbGARVIDEX6_DevTagString.Text = .tbGARVIDEX3_DevTagString.Text
                        Factory_DevTagString = words(1)
                    ElseIf words(0).Contains("modelString") Then
                        ' Unlike the tag and device id boxes, the model box shows the second
                        ' source's model, not the user's.
                        .tbGARVIDEX6_DevModelString.Text = words(1)
                        ' This parses the user's model text from the GARVIDEX3 field, not the default's
                        ' words(1). The last call this Sub makes is therefore always with the
                        ' loaded file's model.
                        Call parseGARVIDEXModelNumber(.tbGARVIDEX3_DevModelString.Text)
                        Factory_DevModelString = words(1)
                    ElseIf words(0).Contains("mfrDate") Then
                        .tbGARVIDEX6_DevMfrDate.Text = words(1)
                        Factory_DevMfrDate = words(1)
                    ElseIf words(0).Contains("bacDevId") Then
                        .tbGARVIDEX6_BACnetDeviceId.Text = .tbGARVIDEX3_BACnetDeviceId.Text
                        ' The text box shows the user's device id, while Factory_BACnetDeviceId
                        ' holds the second source's value after CInt.
                        Factory_BACnetDeviceId = CInt(words(1))
                    ElseIf words(0).Contains("eSn") Then
                        .tbGARVIDEX6_ElecSerialNumber.Text = "-1" ' Always send the factory a text file blank to protect from overwrite
                        ' Factory_eSn still takes the second source's serial number; only the text
                        ' box is forced.
                        Factory_eSn = words(1)
                    ElseIf words(0).Contains("actCh") Then
                        .tbGARVIDEX6_ActiveChannels.Text = .tbGARVIDEX3_ActiveChannels.Text
                        Factory_ActiveChannels = words(1)

                        ' Analog Output Scaling & Configuration
                    ElseIf words(0).Contains("aoScale") Then
                        words(1) = words(1).Trim
                        ' words(1) is trimmed, but this branch only copies GARVIDEX3 text, so the
                        ' second source's aoScale values decide only whether the copy happens.
                        .tbGARVIDEX6_aoScale1.Text = .tbGARVIDEX3_aoScale1.Text
                        .tbGARVIDEX6_aoScale1FullScaleOutput.Text = .tbGARVIDEX3_aoScale1FullScaleOutput.Text
                        .tbGARVIDEX6_aoScale1Cal1x.Text = .tbGARVIDEX3_aoScale1Cal1x.Text
                        .tbGARVIDEX6_aoScale1Cal1y.Text = .tbGARVIDEX3_aoScale1Cal1y.Text
                        .tbGARVIDEX6_aoScale1Cal2x.Text = .tbGARVIDEX3_aoScale1Cal2x.Text
                        .tbGARVIDEX6_aoScale1Cal2y.Text = .tbGARVIDEX3_aoScale1Cal2y.Text
                        .tbGARVIDEX6_aoScale1MinOutput.Text = .tbGARVIDEX3_aoScale1MinOutput.Text
                        .tbGARVIDEX6_aoScale1MaxOutput.Text = .tbGARVIDEX3_aoScale1MaxOutput.Text

                    ElseIf words(0).Contains("aoCfg") Then
                        words(1) = words(1).Trim
                        ' All four aoCfg boxes copy the GARVIDEX3 values, and no Factory_ global
                        ' is written for this key.
                        .tbGARVIDEX6_AoCfg1.Text = .tbGARVIDEX3_AoCfg1.Text
                        .tbGARVIDEX6_AoCfg1Units.Text = .tbGARVIDEX3_AoCfg1Units.Text
                        .tbGARVIDEX6_AoCfg1Mode.Text = .tbGARVIDEX3_AoCfg1Mode.Text
                        .tbGARVIDEX6_AoCfg1UserSetting.Text = .tbGARVIDEX3_AoCfg1UserSetting.Text

                        ' LFEC Scheduling
                    ElseIf words(0).Contains("lfecCut") Then
                        .tbGARVIDEX6_LFECCutDisable_1_2.Text = .tbGARVIDEX3_LFECCutDisable_1_2.Text
                        ' Each pair fills the box from the user field and the Factory_ global from
                        ' the second source. A user "lfecCut=5,..." with a default "lfecCut=7,..."
                        ' leaves the GARVIDEX6 box showing 5 and Factory_LFECCutDisable1_2 at 7.
                        Factory_LFECCutDisable1_2 = CDbl(words(1))
                        .tbGARVIDEX6_LFECCutEnable_1_2.Text = .tbGARVIDEX3_LFECCutEnable_1_2.Text
                        Factory_LFECCutEnable1_2 = CDbl(words(2))
                        .tbGARVIDEX6_LFECCutDisable_3_4.Text = .tbGARVIDEX3_LFECCutDisable_3_4.Text
                        Factory_LFECCutDisable3_4 = CDbl(words(3))
                        .tbGARVIDEX6_LFECCutEnable_3_4.Text = .tbGARVIDEX3_LFECCutEnable_3_4.Text
                        Factory_LFECCutEnable3_4 = CDbl(words(4))
                        .tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text = .tbGARVIDEX3_HzToDisableLFEC1SideFlow.Text
                        Factory_HzToDisableLFEC1SideFlow = CDbl(words(5))
                        .tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text = .tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.Text
                        Factory_ValvePercentToDisableLFEC1SideFlow = CDbl(words(6))

                    ElseIf words(0).Contains("lfecOn") Then
                        .tbGARVIDEX6_lfecOn1.Text = .tbGARVIDEX3_lfecOn1.Text
                        Factory_lfecOn1 = CInt(words(1))
                        .tbGARVIDEX6_lfecOn2.Text = .tbGARVIDEX3_lfecOn2.Text
                        Factory_lfecOn2 = CInt(words(2))
                        .tbGARVIDEX6_lfecOn3.Text = .tbGARVIDEX3_lfecOn3.Text
                        Factory_lfecOn3 = CInt(words(3))
                        .tbGARVIDEX6_lfecOn4.Text = .tbGARVIDEX3_lfecOn4.Text
                        Factory_lfecOn4 = CInt(words(4))
                    ElseIf words(0).Contains("lfecOff") Then
                        .tbGARVIDEX6_lfecOff1.Text = .tbGARVIDEX3_lfecOff1.Text
                        Factory_lfecOff1 = CInt(words(1))
                        .tbGARVIDEX6_lfecOff2.Text = .tbGARVIDEX3_lfecOff2.Text
                        Factory_lfecOff2 = CInt(words(2))
                        .tbGARVIDEX6_lfecOff3.Text = .tbGARVIDEX3_lfecOff3.Text
                        Factory_lfecOff3 = CInt(words(3))
                        .tbGARVIDEX6_lfecOff4.Text = .tbGARVIDEX3_lfecOff4.Text
                        Factory_lfecOff4 = CInt(words(4))

                        ' Airflow & Calibration Info
                    ElseIf words(0).Contains("adjCfm") Then ' CFM zero calibration offset
                        .tbGARVIDEX6_adjCfm0.Text = .tbGARVIDEX3_adjCfm0.Text
                        Factory_adjCfm0 = CDbl(words(1))
                        .tbGARVIDEX6_adjCfm1.Text = .tbGARVIDEX3_adjCfm1.Text
                        Factory_adjCfm1 = CDbl(words(2))
                    ElseIf words(0).Contains("cfmCal") Then

                        words(1) = words(1).Trim
                        ' The Case follows the second source's first value, not the user's. A
                        ' default "cfmCal=1,..." line copies the user's CfmCal1 set, and with no
                        ' such line that GARVIDEX6 set is not filled from the user file at all.
                        Select Case words(1)

                            Case "0"
                                .tbGARVIDEX6_CfmCal0.Text = .tbGARVIDEX3_CfmCal0.Text
                                Factory_CfmCal0 = CInt(words(1))
                                .tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text = .tbGARVIDEX3_CfmCal0Ch1_2LowHz.Text
                                Factory_CfmCal0Ch1_2LowHz = CInt(words(2))
                                .tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text = .tbGARVIDEX3_CfmCal0Ch1_2LowCfm.Text
                                Factory_CfmCal0Ch1_2LowCfm = CInt(words(3))
                                .tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text = .tbGARVIDEX3_CfmCal0Ch1_2HighHz.Text
                                Factory_CfmCal0Ch1_2HighHz = CInt(words(4))
                                .tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text = .tbGARVIDEX3_CfmCal0Ch1_2HighCfm.Text
                                Factory_CfmCal0Ch1_2HighCfm = CInt(words(5))
                            Case "1"
                                .tbGARVIDEX6_CfmCal1.Text = .tbGARVIDEX3_CfmCal1.Text
                                Factory_CfmCal1 = CInt(words(1))
                                .tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text = .tbGARVIDEX3_CfmCal1Ch3_4LowHz.Text
                                Factory_CfmCal1Ch3_4LowHz = CInt(words(2))
                                .tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text = .tbGARVIDEX3_CfmCal1Ch3_4LowCfm.Text
                                Factory_CfmCal1Ch3_4LowCfm = CInt(words(3))
                                .tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text = .tbGARVIDEX3_CfmCal1Ch3_4HighHz.Text
                                Factory_CfmCal1Ch3_4HighHz = CInt(words(4))
                                .tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text = .tbGARVIDEX3_CfmCal1Ch3_4HighCfm.Text
                                Factory_CfmCal1Ch3_4HighCfm = CInt(words(5))
                        End Select
                    ElseIf words(0).Contains("maxCfm") Then
                        .tbGARVIDEX6_maxCfm1_2.Text = .tbGARVIDEX3_maxCfm1_2.Text
                        Factory_maxCfm1_2 = CDbl(words(1))
                        .tbGARVIDEX6_maxCfm3_4.Text = .tbGARVIDEX3_maxCfm3_4.Text
                        Factory_maxCfm3_4 = CDbl(words(2))
                    ElseIf words(0).Contains("fArea") Then ' Front (Entrance) area of duct
                        .tbGARVIDEX6_DuctArea.Text = .tbGARVIDEX3_DuctArea.Text
                        Factory_DuctArea = CDbl(words(1))
                    ElseIf words(0).Contains("fCut") Then
                        .tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text = .tbGARVIDEX3_Hi_LoCutoffRatio1_2.Text
                        Factory_Hi_LoCutoffRatio1_2 = CDbl(words(1))
                        .tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text = .tbGARVIDEX3_Hi_LoCutoffRatio3_4.Text
                        Factory_Hi_LoCutoffRatio3_4 = CDbl(words(2))
                        .tbGARVIDEX6_MinFreq1_2.Text = .tbGARVIDEX3_MinFreq1_2.Text
                        Factory_MinFreq1_2 = CDbl(words(3))
                        .tbGARVIDEX6_MinFreq3_4.Text = .tbGARVIDEX3_MinFreq3_4.Text
                        Factory_MinFreq3_4 = CDbl(words(4))
                    ElseIf words(0).Contains("filtc") Then
                        ' Like the first pass, filtc and flUnits write text only; neither fills a
                        ' Factory_ global.
                        .tbGARVIDEX6_CfmFilter.Text = .tbGARVIDEX3_CfmFilter.Text
                        .tbGARVIDEX6_Ao1Filter.Text = .tbGARVIDEX3_Ao1Filter.Text
                    ElseIf words(0).Contains("flUnits") Then
                        .tbGARVIDEX6_flUnitsBacnet.Text = .tbGARVIDEX3_flUnitsBacnet.Text
                        .tbGARVIDEX6_flUnitsDisplay.Text = .tbGARVIDEX3_flUnitsDisplay.Text


                        ' Ftune Info
                    ElseIf words(0).Contains("ftune") Then
                        .tbGARVIDEX6_FtuneFilterMax.Text = .tbGARVIDEX3_FtuneFilterMax.Text
                        Factory_FtunFilterMax = CDbl(words(1))
                        .tbGARVIDEX6_FtunefAtFilterMax.Text = .tbGARVIDEX3_FtunefAtFilterMax.Text
                        Factory_FtunefAtFilterMax = CDbl(words(2))

                        ' BACnet
                    ElseIf words(0).Contains("bacBaud") Then
                        .tbGARVIDEX6_BACnetSpeed.Text = .tbGARVIDEX3_BACnetSpeed.Text
                        Factory_BACnetSpeed = words(1)
                        .tbGARVIDEX6_BACnetDeviceObjectName.Text = .tbGARVIDEX3_BACnetDeviceObjectName.Text
                        Factory_BACnetDeviceObjectName = words(2)
                        .tbGARVIDEX6_BACnetDeviceObjectDescription.Text = .tbGARVIDEX3_BACnetDeviceObjectDescription.Text
                        Factory_BACnetDeviceObjectDescription = words(3)

                        ' ABS Flash Count
                    ElseIf words(0).Contains("flshCnt") Then
                        .tbGARVIDEX6_FlashCount.Text = .tbGARVIDEX3_FlashCount.Text
                        ' The box shows the user's flash count, while Factory_FlashCount holds the
                        ' second source's value after CInt.
                        Factory_FlashCount = CInt(words(1))

                    ElseIf words(0).Contains("demoMode") Then
                        ' demoMode is taken straight from the second source, with no Factory_
                        ' global and no GARVIDEX3 counterpart.
                        .tbGARVIDEX6_demoMode.Text = words(1)

                    End If
                Catch ex As IndexOutOfRangeException
                End Try

            End With

        Next

        ' File number 2 is closed after the loop whichever source was used.
        FileClose(2)

    End Sub

End Module
