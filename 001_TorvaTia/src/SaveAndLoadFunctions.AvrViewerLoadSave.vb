Imports System.Windows.Forms
Imports TorvaTia.ConfigureCOMPort
Imports TorvaTia.Constants

Partial Module SaveAndLoadFunctions
    ''' <summary>
    ''' Reads the file named by Globals.UserFilePath line by line and splits each line into a key
    ''' and positional values. Each value is copied to its text box on frmAVR6Viewer and to a stored
    ''' variable. Records are matched by key text, not by line position, so their order in the file
    ''' does not matter.
    ''' </summary>
    Friend Sub AVRLoadViewer()
        ' Once extendedLine is set it is never cleared for the rest of the file, so every later
        ' line also goes through Unscramble. headLine stays True only until the first raw line
        ' that contains "version" is read.
        Dim extendedLine As Boolean = False
        ' headLine is the one switch that ends the mode test. While it is True, each raw line is
        ' checked for "version", and the first line that has it sets headLine False. After that,
        ' neither flag changes again. If no raw line shows "version", headLine stays True
        ' throughout and each pass just sets extendedLine True once more.
        Dim headLine As Boolean = True
        ' File number 2 is fixed, so no other file may be open under that number while this runs.
        ' Opening in Input mode does not create a missing file; that error leaves the method at
        ' once.
        FileOpen(2, Globals.UserFilePath, OpenMode.Input)
        ' The loop depends on this starting pair. With extendedLine False, no line is unscrambled
        ' before the first mode test has run. With headLine True, that test is made on the very
        ' first line read from file 2.
        extendedLine = False
        headLine = True

        ' EOF is tested before each read, so an empty file reads nothing. Nothing is cleared
        ' beforehand, so a text box or stored value keeps its earlier content whenever this file
        ' has no matching record. A key that appears twice ends with the values of its later line.
        While Not EOF(2)
            ' VB keeps a loop body's locals from one pass to the next. Even so, inputLine is set
            ' by LineInput and parts by Split on every pass before either is read, so no value
            ' from the previous line can leak into the current one.
            Dim inputLine As String
            Dim parts As String()
            ' LineInput returns the next line of file 2 without its line break and advances the
            ' read position; trailing spaces stay. In a plain file a blank line comes back as "",
            ' and Split turns it into the single entry {""}. No key text is found in that entry,
            ' so the line is passed over without error.
            inputLine = LineInput(2)
            ' The test runs on the raw line, before any unscrambling, and Contains is a
            ' case-sensitive ordinal match. In practice the first line alone decides the mode for
            ' the whole file. If it holds "version" in plain text, headLine turns False at once,
            ' extendedLine stays False, and no line is unscrambled. If it does not, extendedLine
            ' is set and every line is unscrambled, the first included. A blank first line counts
            ' as lacking "version" and so turns unscrambling on.
            If inputLine.Contains("version") = False And headLine Then
                ' The assignment only ever moves the flag from False to True, so repeating it on
                ' later header-less lines changes nothing. Traced for a scrambled file: the first
                ' raw line lacks "version", extendedLine becomes True here, and Unscramble below
                ' runs on this line and on every later one.
                extendedLine = True
            ElseIf headLine Then
                ' For a plain file starting "version= 6.03,b7,1.2", this runs on the first pass.
                ' From then on the test above is skipped, so later raw lines without "version"
                ' cannot turn unscrambling on.
                headLine = False
            End If
            ' Unscramble is called outside the per-line Try further down, so a failure in it is
            ' not turned into a skipped line. The Catch there absorbs IndexOutOfRangeException
            ' from the field copies and nothing else.
            If extendedLine = True Then
                ' Every position used below refers to the unscrambled text, so scrambled and plain
                ' files share one field layout.
                inputLine = Unscramble(inputLine)
            End If
            ' Both ',' and '=' act as separators. For example, "actLimit=10,90,5,30" gives parts =
            ' {"actLimit","10","90","5","30"}, so value n of the list lands in parts(n). Empty
            ' entries are kept, so a doubled separator shifts every later field by one position.
            ' Spaces are kept as well: only the selector fields below are trimmed, and data fields
            ' are stored exactly as read.
            parts = inputLine.Split(New Char() {","c, "="c})
            ' Within each pair the text box is written first and the stored variable second, both
            ' from the same index. An out-of-range index therefore stops at the text box, and that
            ' pair's stored variable is not written.
            With frmAVR6Viewer
                ' Branches are tried in order and match by substring, so the first key text found
                ' anywhere in parts(0) wins. A new key whose name contains an existing key text,
                ' or is contained in an earlier one, must be placed so that its own branch is
                ' reached first. A key that matches no branch leaves the line unused.
                Try

                    ' The version record needs three values after the key: board version, compile
                    ' date and display version. In a plain file this is also the header line that
                    ' switches off unscrambling.
                    If parts(0).Contains("version") Then       ' this section handles the different parameters and loads them into the proper textboxes
                        ' AVRCreateViewerConfigFile writes this key as "version= ", so in a file
                        ' it produced parts(1) carries a leading space, for example " 6.03". That
                        ' spaced text reaches both the box and Factory_BoardVersion, because
                        ' version fields are never trimmed.
                        .tbAVC6_TransmitterVersion.Text = parts(1)                        ' Also records the values in use in the viewer into the flash orginal variables in order to 
                        ' Factory_BoardVersion takes the same entry just shown in the box. A line
                        ' holding only "version=6" fills this pair and then throws at parts(2), so
                        ' compile date and display version keep whatever they held before the
                        ' load.
                        SharedVariables.Factory_BoardVersion = parts(1)             ' compare those values to the new factory values while running diagnostics
                        ' The compile date is the text between the first and second separators
                        ' after the key. A date written with a comma, such as "12,3", would put
                        ' "3" into display version and leave the real display version in parts(4),
                        ' which this branch never reads.
                        .tbAVC6_CompileDate.Text = parts(2)
                        SharedVariables.Factory_CompileDate = parts(2)
                        ' Display version is the last entry read here. Extra entries, such as the
                        ' "4" in "version=1,2,3,4", are ignored because nothing in this branch
                        ' reads parts(4).
                        .tbAVC6_DisplayVersion.Text = parts(3)
                        SharedVariables.Factory_DisplayVersion = parts(3)
                    ElseIf parts(0).Contains("cpuId") Then
                        ' Only the first entry is used, so for "cpuId=12,34" the box and
                        ' Factory_CpuIdNumber receive "12", and "34" is dropped without error.
                        .tbAVC6_CpuIdNumber.Text = parts(1)
                        SharedVariables.Factory_CpuIdNumber = parts(1)
                    ElseIf parts(0).Contains("cpuType") Then
                        ' The value read for cpuType goes into Factory_CpuPassword as well as into
                        ' tbAVC6_CpuType, so after this line both hold the same text.
                        .tbAVC6_CpuType.Text = parts(1)
                        SharedVariables.Factory_CpuPassword = parts(1)
                    ElseIf parts(0).Contains("bleConfig1") Then
                        ' Five values follow the key here; a shorter line applies the leading ones
                        ' and drops the rest.
                        .tbAVC6_BTTagNumber.Text = parts(1)
                        ' For "bleConfig1=T12,1,1,30,60", Split yields six entries. parts(1) "T12"
                        ' through parts(5) "60" fill tag number, enabled, configured, request
                        ' timeout and reset timeout, in that order.
                        SharedVariables.Factory_BTTagNumber = parts(1)
                        ' Because this is a substring test, a key such as "bleConfig12" would also
                        ' be read by this branch, at the same positions.
                        .tbAVC6_bleEnabled.Text = parts(2)
                        SharedVariables.Factory_bleEnabled = parts(2)
                        .tbAVC6_bleConfigured.Text = parts(3)
                        SharedVariables.Factory_bleConfigured = parts(3)
                        .tbAVC6_bleRequestsTimeout.Text = parts(4)
                        SharedVariables.Factory_bleRequestsTimeout = parts(4)
                        .tbAVC6_resetBluetoothTimeout.Text = parts(5)
                        SharedVariables.Factory_resetBluetoothTimeout = parts(5)
                    ElseIf parts(0).Contains("baPoll") Or parts(0).Contains("macAddr") Then
                        ' Both key texts feed the same box and variable, and the Or evaluates both
                        ' tests. A file with a baPoll line and a macAddr line ends with the later
                        ' line's value. AVRCreateViewerConfigFile writes this record only under
                        ' the macAddr key.
                        .tbAVC6_macAddress.Text = parts(1)
                        SharedVariables.Factory_macAddress = parts(1)
                    ElseIf parts(0).Contains("tagString") Then
                        ' A one-value record keeps only the text before the first ',' or '='. For
                        ' "tagString=Lab 3, East", the box gets "Lab 3" and " East" sits unread in
                        ' parts(2). A tag containing '=' is cut at that point in the same way.
                        .tbAVC6_DevTagString.Text = parts(1)
                        SharedVariables.Factory_DevTagString = parts(1)
                    ElseIf parts(0).Contains("modelString") Then
                        ' Spaces around the model string are kept, so "modelString= X100 " loads
                        ' as " X100 " with both spaces. Only selector fields are ever trimmed in
                        ' this method.
                        .tbAVC6_DevModelString.Text = parts(1)
                        SharedVariables.Factory_DevModelString = parts(1)
                    ElseIf parts(0).Contains("mfrDate") Then
                        ' The date is copied as plain text with no parsing or checking. Because
                        ' the test is a substring match, any key that contains "mfrDate" and none
                        ' of the earlier key texts would also land here.
                        .tbAVC6_DevMfrDate.Text = parts(1)
                        SharedVariables.Factory_DevMfrDate = parts(1)
                    ElseIf parts(0).Contains("bacDevId") Then
                        ' The device id is not checked as a number; whatever text precedes the
                        ' next separator is shown and stored. A line of just "bacDevId=" splits
                        ' into two entries, and the second one, empty, is written to both targets.
                        .tbAVC6_BACnetDeviceId.Text = parts(1)
                        SharedVariables.Factory_BACnetDeviceId = parts(1)
                    ElseIf parts(0).Contains("eSn") Then
                        ' "eSn" is short, so any key that contains it and reaches this point is
                        ' read as the serial number. For example, a key "baseSn" would fill
                        ' tbAVC6_ElecSerialNumber, because none of the earlier key texts occur in
                        ' it.
                        .tbAVC6_ElecSerialNumber.Text = parts(1)
                        SharedVariables.Factory_eSn = parts(1)
                    ElseIf parts(0).Contains("actCh") Then
                        ' The active-channel count is stored as the text of one entry, so
                        ' "actCh=3" gives "3". The key shares its start with actLimit and actOvr,
                        ' but neither of those contains "actCh", so the order of these branches
                        ' does not matter.
                        .tbAVC6_ActiveChannels.Text = parts(1)
                        SharedVariables.Factory_ActiveChannels = parts(1)
                    ElseIf parts(0).Contains("aiScale") Then
                        ' The channel selector is trimmed so that "aiScale= 1,..." still matches
                        ' "1". Channels other than 1 to 4 match no case, and the line is ignored.
                        ' Each channel reads parts(2) through parts(18), so a complete line splits
                        ' into 19 entries.
                        parts(1) = parts(1).Trim
                        ' Select Case compares the whole trimmed string, so "1" matches while "01"
                        ' or "1.0" fall through every case, and the line changes nothing.
                        Select Case parts(1)
                            Case "1"
                                ' Because the channel number occupies parts(1), each value sits
                                ' one position after its place in the value list. In
                                ' "aiScale=1,10,2.5,...", the full-scale input "10" is parts(2)
                                ' and Vref "2.5" is parts(3).
                                .tbAVC6_aiScale1_FullScaleInput.Text = parts(2)
                                AVCVariables.AVC6_aiScale1_FullScaleInput = parts(2)
                                .tbAVC6_aiScale1_Vref.Text = parts(3)
                                AVCVariables.AVC6_aiScale1_Vref = parts(3)
                                ' The primary calibration is two x,y points: parts(4) and parts(5)
                                ' form the first pair, and parts(6) and parts(7) the second, in
                                ' the order AVRCreateViewerConfigFile writes them.
                                .tbAVC6_aiScale1_PrimaryCal1x.Text = parts(4)
                                AVCVariables.AVC6_aiScale1_PrimaryCal1x = parts(4)
                                .tbAVC6_aiScale1_PrimaryCal1y.Text = parts(5)
                                AVCVariables.AVC6_aiScale1_PrimaryCal1y = parts(5)
                                .tbAVC6_aiScale1_PrimaryCal2x.Text = parts(6)
                                AVCVariables.AVC6_aiScale1_PrimaryCal2x = parts(6)
                                .tbAVC6_aiScale1_PrimaryCal2y.Text = parts(7)
                                AVCVariables.AVC6_aiScale1_PrimaryCal2y = parts(7)
                                ' Type and its four parameters follow at parts(8) to parts(12).
                                ' For a line cut after parts(10), Type, TypeP1 and TypeP2 are set,
                                ' and everything from TypeP3 on keeps its earlier value.
                                .tbAVC6_aiScale1_Type.Text = parts(8)
                                AVCVariables.AVC6_aiScale1_Type = parts(8)
                                .tbAVC6_aiScale1_TypeP1.Text = parts(9)
                                AVCVariables.AVC6_aiScale1_TypeP1 = parts(9)
                                .tbAVC6_aiScale1_TypeP2.Text = parts(10)
                                AVCVariables.AVC6_aiScale1_TypeP2 = parts(10)
                                .tbAVC6_aiScale1_TypeP3.Text = parts(11)
                                AVCVariables.AVC6_aiScale1_TypeP3 = parts(11)
                                .tbAVC6_aiScale1_TypeP4.Text = parts(12)
                                AVCVariables.AVC6_aiScale1_TypeP4 = parts(12)
                                ' The secondary calibration repeats the primary layout one block
                                ' later: the first point is parts(13) and parts(14), the second is
                                ' parts(15) and parts(16).
                                .tbAVC6_aiScale1_SecondaryCal1x.Text = parts(13)
                                AVCVariables.AVC6_aiScale1_SecondaryCal1x = parts(13)
                                .tbAVC6_aiScale1_SecondaryCal1y.Text = parts(14)
                                AVCVariables.AVC6_aiScale1_SecondaryCal1y = parts(14)
                                .tbAVC6_aiScale1_SecondaryCal2x.Text = parts(15)
                                AVCVariables.AVC6_aiScale1_SecondaryCal2x = parts(15)
                                .tbAVC6_aiScale1_SecondaryCal2y.Text = parts(16)
                                AVCVariables.AVC6_aiScale1_SecondaryCal2y = parts(16)
                                ' Min and max input are the last two entries. An 18-entry line
                                ' sets MinInput, throws at the MaxInput box, and leaves both that
                                ' box and AVC6_aiScale1_MaxInput unchanged.
                                .tbAVC6_aiScale1_MinInput.Text = parts(17)
                                AVCVariables.AVC6_aiScale1_MinInput = parts(17)
                                .tbAVC6_aiScale1_MaxInput.Text = parts(18)
                                AVCVariables.AVC6_aiScale1_MaxInput = parts(18)

                            ' Channel 2 reads exactly the positions that channel 1 reads and
                            ' differs only in its target names. A change to the aiScale layout
                            ' therefore has to be repeated in all four channel cases, and in the
                            ' save method, to keep them in step.
                            Case "2"
                                .tbAVC6_aiScale2_FullScaleInput.Text = parts(2)
                                AVCVariables.AVC6_aiScale2_FullScaleInput = parts(2)
                                .tbAVC6_aiScale2_Vref.Text = parts(3)
                                AVCVariables.AVC6_aiScale2_Vref = parts(3)
                                .tbAVC6_aiScale2_PrimaryCal1x.Text = parts(4)
                                AVCVariables.AVC6_aiScale2_PrimaryCal1x = parts(4)
                                .tbAVC6_aiScale2_PrimaryCal1y.Text = parts(5)
                                AVCVariables.AVC6_aiScale2_PrimaryCal1y = parts(5)
                                .tbAVC6_aiScale2_PrimaryCal2x.Text = parts(6)
                                AVCVariables.AVC6_aiScale2_PrimaryCal2x = parts(6)
                                .tbAVC6_aiScale2_PrimaryCal2y.Text = parts(7)
                                AVCVariables.AVC6_aiScale2_PrimaryCal2y = parts(7)
                                .tbAVC6_aiScale2_Type.Text = parts(8)
                                AVCVariables.AVC6_aiScale2_Type = parts(8)
                                .tbAVC6_aiScale2_TypeP1.Text = parts(9)
                                AVCVariables.AVC6_aiScale2_TypeP1 = parts(9)
                                .tbAVC6_aiScale2_TypeP2.Text = parts(10)
                                AVCVariables.AVC6_aiScale2_TypeP2 = parts(10)
                                .tbAVC6_aiScale2_TypeP3.Text = parts(11)
                                AVCVariables.AVC6_aiScale2_TypeP3 = parts(11)
                                .tbAVC6_aiScale2_TypeP4.Text = parts(12)
                                AVCVariables.AVC6_aiScale2_TypeP4 = parts(12)
                                .tbAVC6_aiScale2_SecondaryCal1x.Text = parts(13)
                                AVCVariables.AVC6_aiScale2_SecondaryCal1x = parts(13)
                                .tbAVC6_aiScale2_SecondaryCal1y.Text = parts(14)
                                AVCVariables.AVC6_aiScale2_SecondaryCal1y = parts(14)
                                .tbAVC6_aiScale2_SecondaryCal2x.Text = parts(15)
                                AVCVariables.AVC6_aiScale2_SecondaryCal2x = parts(15)
                                .tbAVC6_aiScale2_SecondaryCal2y.Text = parts(16)
                                AVCVariables.AVC6_aiScale2_SecondaryCal2y = parts(16)
                                .tbAVC6_aiScale2_MinInput.Text = parts(17)
                                AVCVariables.AVC6_aiScale2_MinInput = parts(17)
                                .tbAVC6_aiScale2_MaxInput.Text = parts(18)
                                AVCVariables.AVC6_aiScale2_MaxInput = parts(18)

                            ' Each channel is filled only by its own line. The four aiScale lines
                            ' may come in any order, and a channel with no line in the file keeps
                            ' the values it had before the load.
                            Case "3"
                                .tbAVC6_aiScale3_FullScaleInput.Text = parts(2)
                                AVCVariables.AVC6_aiScale3_FullScaleInput = parts(2)
                                .tbAVC6_aiScale3_Vref.Text = parts(3)
                                AVCVariables.AVC6_aiScale3_Vref = parts(3)
                                .tbAVC6_aiScale3_PrimaryCal1x.Text = parts(4)
                                AVCVariables.AVC6_aiScale3_PrimaryCal1x = parts(4)
                                .tbAVC6_aiScale3_PrimaryCal1y.Text = parts(5)
                                AVCVariables.AVC6_aiScale3_PrimaryCal1y = parts(5)
                                .tbAVC6_aiScale3_PrimaryCal2x.Text = parts(6)
                                AVCVariables.AVC6_aiScale3_PrimaryCal2x = parts(6)
                                .tbAVC6_aiScale3_PrimaryCal2y.Text = parts(7)
                                AVCVariables.AVC6_aiScale3_PrimaryCal2y = parts(7)
                                .tbAVC6_aiScale3_Type.Text = parts(8)
                                AVCVariables.AVC6_aiScale3_Type = parts(8)
                                .tbAVC6_aiScale3_TypeP1.Text = parts(9)
                                AVCVariables.AVC6_aiScale3_TypeP1 = parts(9)
                                .tbAVC6_aiScale3_TypeP2.Text = parts(10)
                                AVCVariables.AVC6_aiScale3_TypeP2 = parts(10)
                                .tbAVC6_aiScale3_TypeP3.Text = parts(11)
                                AVCVariables.AVC6_aiScale3_TypeP3 = parts(11)
                                .tbAVC6_aiScale3_TypeP4.Text = parts(12)
                                AVCVariables.AVC6_aiScale3_TypeP4 = parts(12)
                                .tbAVC6_aiScale3_SecondaryCal1x.Text = parts(13)
                                AVCVariables.AVC6_aiScale3_SecondaryCal1x = parts(13)
                                .tbAVC6_aiScale3_SecondaryCal1y.Text = parts(14)
                                AVCVariables.AVC6_aiScale3_SecondaryCal1y = parts(14)
                                .tbAVC6_aiScale3_SecondaryCal2x.Text = parts(15)
                                AVCVariables.AVC6_aiScale3_SecondaryCal2x = parts(15)
                                .tbAVC6_aiScale3_SecondaryCal2y.Text = parts(16)
                                AVCVariables.AVC6_aiScale3_SecondaryCal2y = parts(16)
                                .tbAVC6_aiScale3_MinInput.Text = parts(17)
                                AVCVariables.AVC6_aiScale3_MinInput = parts(17)
                                .tbAVC6_aiScale3_MaxInput.Text = parts(18)
                                AVCVariables.AVC6_aiScale3_MaxInput = parts(18)

                            ' Channel 4 is the highest selector handled. "aiScale=0,..." or
                            ' "aiScale=5,..." reach no case, and the line is ignored without an
                            ' exception.
                            Case "4"
                                .tbAVC6_aiScale4_FullScaleInput.Text = parts(2)
                                AVCVariables.AVC6_aiScale4_FullScaleInput = parts(2)
                                .tbAVC6_aiScale4_Vref.Text = parts(3)
                                AVCVariables.AVC6_aiScale4_Vref = parts(3)
                                .tbAVC6_aiScale4_PrimaryCal1x.Text = parts(4)
                                AVCVariables.AVC6_aiScale4_PrimaryCal1x = parts(4)
                                .tbAVC6_aiScale4_PrimaryCal1y.Text = parts(5)
                                AVCVariables.AVC6_aiScale4_PrimaryCal1y = parts(5)
                                .tbAVC6_aiScale4_PrimaryCal2x.Text = parts(6)
                                AVCVariables.AVC6_aiScale4_PrimaryCal2x = parts(6)
                                .tbAVC6_aiScale4_PrimaryCal2y.Text = parts(7)
                                AVCVariables.AVC6_aiScale4_PrimaryCal2y = parts(7)
                                .tbAVC6_aiScale4_Type.Text = parts(8)
                                AVCVariables.AVC6_aiScale4_Type = parts(8)
                                .tbAVC6_aiScale4_TypeP1.Text = parts(9)
                                AVCVariables.AVC6_aiScale4_TypeP1 = parts(9)
                                .tbAVC6_aiScale4_TypeP2.Text = parts(10)
                                AVCVariables.AVC6_aiScale4_TypeP2 = parts(10)
                                .tbAVC6_aiScale4_TypeP3.Text = parts(11)
                                AVCVariables.AVC6_aiScale4_TypeP3 = parts(11)
                                .tbAVC6_aiScale4_TypeP4.Text = parts(12)
                                AVCVariables.AVC6_aiScale4_TypeP4 = parts(12)
                                .tbAVC6_aiScale4_SecondaryCal1x.Text = parts(13)
                                AVCVariables.AVC6_aiScale4_SecondaryCal1x = parts(13)
                                .tbAVC6_aiScale4_SecondaryCal1y.Text = parts(14)
                                AVCVariables.AVC6_aiScale4_SecondaryCal1y = parts(14)
                                .tbAVC6_aiScale4_SecondaryCal2x.Text = parts(15)
                                AVCVariables.AVC6_aiScale4_SecondaryCal2x = parts(15)
                                .tbAVC6_aiScale4_SecondaryCal2y.Text = parts(16)
                                AVCVariables.AVC6_aiScale4_SecondaryCal2y = parts(16)
                                .tbAVC6_aiScale4_MinInput.Text = parts(17)
                                AVCVariables.AVC6_aiScale4_MinInput = parts(17)
                                .tbAVC6_aiScale4_MaxInput.Text = parts(18)
                                AVCVariables.AVC6_aiScale4_MaxInput = parts(18)

                        End Select
                    ElseIf parts(0).Contains("aoScale") Then
                        ' Here the trimmed selector is itself stored as the first value, so
                        ' tbAVC6_aoScale1 shows "1" whenever this case runs. Each channel reads
                        ' parts(1) through parts(8), nine entries in all. Selectors other than 1
                        ' to 3 are ignored.
                        parts(1) = parts(1).Trim
                        ' The trim lets a hand-edited " 2" select channel 2.
                        ' AVRCreateViewerConfigFile itself writes "aoScale=2," with no space.
                        Select Case parts(1)
                            Case "1"
                                ' The selector text is what tbAVC6_aoScale1 and AVC6_aoScale1
                                ' receive, so both read "1" after this case. The save method does
                                ' not read this box back; it writes the literal "aoScale=1,"
                                ' instead.
                                .tbAVC6_aoScale1.Text = parts(1)
                                AVCVariables.AVC6_aoScale1 = parts(1)
                                ' After the full-scale output come two calibration points as x,y
                                ' pairs: parts(3) and parts(4), then parts(5) and parts(6).
                                .tbAVC6_aoScale1FullScaleOutput.Text = parts(2)
                                AVCVariables.AVC6_aoScale1FullScaleOutput = parts(2)
                                .tbAVC6_aoScale1Cal1x.Text = parts(3)
                                AVCVariables.AVC6_aoScale1Cal1x = parts(3)
                                .tbAVC6_aoScale1Cal1y.Text = parts(4)
                                AVCVariables.AVC6_aoScale1Cal1y = parts(4)
                                .tbAVC6_aoScale1Cal2x.Text = parts(5)
                                AVCVariables.AVC6_aoScale1Cal2x = parts(5)
                                .tbAVC6_aoScale1Cal2y.Text = parts(6)
                                AVCVariables.AVC6_aoScale1Cal2y = parts(6)
                                ' Min and max output close the record at parts(7) and parts(8), in
                                ' the same order the save method writes them.
                                .tbAVC6_aoScale1MinOutput.Text = parts(7)
                                AVCVariables.AVC6_aoScale1MinOutput = parts(7)
                                .tbAVC6_aoScale1MaxOutput.Text = parts(8)
                                AVCVariables.AVC6_aoScale1Maxoutput = parts(8)

                            ' Traced for channel 2: "aoScale=2,20,0,0,100,100,0,20" gives
                            ' tbAVC6_aoScale2 "2", full-scale "20", Cal1 "0" and "0", Cal2 "100"
                            ' and "100", min "0" and max "20".
                            Case "2"
                                .tbAVC6_aoScale2.Text = parts(1)
                                AVCVariables.AVC6_aoScale2 = parts(1)
                                .tbAVC6_aoScale2FullScaleOutput.Text = parts(2)
                                AVCVariables.AVC6_aoScale2FullScaleOutput = parts(2)
                                .tbAVC6_aoScale2Cal1x.Text = parts(3)
                                AVCVariables.AVC6_aoScale2Cal1x = parts(3)
                                .tbAVC6_aoScale2Cal1y.Text = parts(4)
                                AVCVariables.AVC6_aoScale2Cal1y = parts(4)
                                .tbAVC6_aoScale2Cal2x.Text = parts(5)
                                AVCVariables.AVC6_aoScale2Cal2x = parts(5)
                                .tbAVC6_aoScale2Cal2y.Text = parts(6)
                                AVCVariables.AVC6_aoScale2Cal2y = parts(6)
                                .tbAVC6_aoScale2MinOutput.Text = parts(7)
                                AVCVariables.AVC6_aoScale2MinOutput = parts(7)
                                .tbAVC6_aoScale2MaxOutput.Text = parts(8)
                                AVCVariables.AVC6_aoScale2Maxoutput = parts(8)

                            ' Channel 3 is the last. Unlike diCfg and cfmCal, whose selectors
                            ' start at 0, aoScale selectors run from 1, so "aoScale=0,..." is
                            ' ignored.
                            Case "3"
                                .tbAVC6_aoScale3.Text = parts(1)
                                AVCVariables.AVC6_aoScale3 = parts(1)
                                .tbAVC6_aoScale3FullScaleOutput.Text = parts(2)
                                AVCVariables.AVC6_aoScale3FullScaleOutput = parts(2)
                                .tbAVC6_aoScale3Cal1x.Text = parts(3)
                                AVCVariables.AVC6_aoScale3Cal1x = parts(3)
                                .tbAVC6_aoScale3Cal1y.Text = parts(4)
                                AVCVariables.AVC6_aoScale3Cal1y = parts(4)
                                .tbAVC6_aoScale3Cal2x.Text = parts(5)
                                AVCVariables.AVC6_aoScale3Cal2x = parts(5)
                                .tbAVC6_aoScale3Cal2y.Text = parts(6)
                                AVCVariables.AVC6_aoScale3Cal2y = parts(6)
                                .tbAVC6_aoScale3MinOutput.Text = parts(7)
                                AVCVariables.AVC6_aoScale3MinOutput = parts(7)
                                .tbAVC6_aoScale3MaxOutput.Text = parts(8)
                                AVCVariables.AVC6_aoScale3Maxoutput = parts(8)
                        End Select
                    ElseIf parts(0).Contains("aoCfg") Then
                        ' As with aoScale, the trimmed selector is stored as the first value. Each
                        ' channel needs parts(1) through parts(4), and only selectors 1 to 3 are
                        ' used.
                        parts(1) = parts(1).Trim
                        ' AVRCreateViewerConfigFile writes "aoCfg=1," without a space, so the trim
                        ' matters only for files edited by hand.
                        Select Case parts(1)
                            Case "1"
                                ' As with aoScale, the box and variable named for the channel
                                ' receive the selector text, "1" here. The save method writes the
                                ' literal selector rather than this box.
                                .tbAVC6_AoCfg1.Text = parts(1)
                                AVCVariables.AVC6_AoCfg1 = parts(1)
                                .tbAVC6_AoCfg1Units.Text = parts(2)
                                AVCVariables.AVC6_AoCfg1Units = parts(2)
                                .tbAVC6_AoCfg1Mode.Text = parts(3)
                                AVCVariables.AVC6_AoCfg1Mode = parts(3)
                                .tbAVC6_AoCfg1UserSetting.Text = parts(4)
                                AVCVariables.AVC6_AoCfg1UserSetting = parts(4)
                            Case "2"
                                ' Traced for channel 2: "aoCfg=2,cfm,0,50" gives units "cfm", mode
                                ' "0" and user setting "50", with "2" in tbAVC6_AoCfg2.
                                .tbAVC6_AoCfg2.Text = parts(1)
                                AVCVariables.AVC6_AoCfg2 = parts(1)
                                .tbAVC6_AoCfg2Units.Text = parts(2)
                                AVCVariables.AVC6_AoCfg2Units = parts(2)
                                .tbAVC6_AoCfg2Mode.Text = parts(3)
                                AVCVariables.AVC6_AoCfg2Mode = parts(3)
                                .tbAVC6_AoCfg2UserSetting.Text = parts(4)
                                AVCVariables.AVC6_AoCfg2UserSetting = parts(4)
                            Case "3"
                                .tbAVC6_AoCfg3.Text = parts(1)
                                AVCVariables.AVC6_AoCfg3 = parts(1)
                                .tbAVC6_AoCfg3Units.Text = parts(2)
                                AVCVariables.AVC6_AoCfg3Units = parts(2)
                                .tbAVC6_AoCfg3Mode.Text = parts(3)
                                AVCVariables.AVC6_AoCfg3Mode = parts(3)
                                .tbAVC6_AoCfg3UserSetting.Text = parts(4)
                                AVCVariables.AVC6_AoCfg3UserSetting = parts(4)
                        End Select
                    ElseIf parts(0).Contains("diCfg") Then
                        ' Only inputs 0 and 1 are recognised. The selector itself is not stored,
                        ' and the values come from parts(2) to parts(4).
                        parts(1) = parts(1).Trim
                        ' Digital inputs are numbered from 0. A selector of "1 " trims to "1" and
                        ' matches, while "2" or "a" match nothing and the line is dropped.
                        Select Case parts(1)
                            Case "0"
                                ' Traced: "diCfg=0,5,10,1" gives ActiveInactiveDelay "5",
                                ' InactiveActiveDelay "10" and Enable "1"; the "0" only chooses
                                ' this case.
                                .tbAVC6_diCfg0ActiveInactiveDelay.Text = parts(2)
                                AVCVariables.AVC6_diCfg0ActiveInactiveDelay = parts(2)
                                .tbAVC6_diCfg0InactiveActiveDelay.Text = parts(3)
                                AVCVariables.AVC6_diCfg0InactiveActiveDelay = parts(3)
                                .tbAVC6_diCfg0Enable.Text = parts(4)
                                AVCVariables.AVC6_diCfg0Enable = parts(4)
                            Case "1"
                                ' Input 1 uses the same three positions as input 0.
                                .tbAVC6_diCfg1ActiveInactiveDelay.Text = parts(2)
                                AVCVariables.AVC6_diCfg1ActiveInactiveDelay = parts(2)
                                .tbAVC6_diCfg1InactiveActiveDelay.Text = parts(3)
                                AVCVariables.AVC6_diCfg1InactiveActiveDelay = parts(3)
                                .tbAVC6_diCfg1Enable.Text = parts(4)
                                AVCVariables.AVC6_diCfg1Enable = parts(4)
                        End Select
                    ElseIf parts(0).Contains("doSet") Then
                        ' doSet carries no selector, so its six values start at parts(1) and fill
                        ' doSetValue, MinVolHighFvDevPercent, MinVolHighFvTimeout,
                        ' ReBeepIntervalMins, ReBeepExpMins and SashClosedLedColor, in that order.
                        .tbAVC6_doSetValue.Text = parts(1)
                        AVCVariables.AVC6_doSetValue = parts(1)
                        .tbAVC6_doSetMinVolHighFvDevPercent.Text = parts(2)
                        AVCVariables.AVC6_doSetMinVolHighFvDevPercent = parts(2)
                        .tbAVC6_doSetMinVolHighFvTimeout.Text = parts(3)
                        AVCVariables.AVC6_doSetMinVolHighFvTimeout = parts(3)
                        .tbAVC6_doSetReBeepIntervalMins.Text = parts(4)
                        AVCVariables.AVC6_doSetReBeepIntervalMins = parts(4)
                        .tbAVC6_doSetReBeepExpMins.Text = parts(5)
                        AVCVariables.AVC6_doSetReBeepExpMins = parts(5)
                        ' SashClosedLedColor is the sixth value. A five-value doSet line sets the
                        ' first five pairs and leaves this pair as it was.
                        .tbAVC6_doSetSashClosedLedColor.Text = parts(6)
                        AVCVariables.AVC6_doSetSashClosedLedColor = parts(6)
                    ElseIf parts(0).Contains("vavCfg") Then
                        ' vavCfg takes two selectors: parts(1) picks channel 0 to 3 and parts(2)
                        ' names the sub-record. An unknown channel or sub-record name leaves the
                        ' line unused. One channel's settings therefore come from up to six
                        ' separate lines: set, cfmalrm, cfmdev, fvalrm, fvdev and sashalrm.
                        parts(1) = parts(1).Trim
                        ' Traced: "vavCfg= 2,fvalrm,5,10,20,80,1" splits into parts(1) " 2", which
                        ' the trim turns into "2", parts(2) "fvalrm", and the five values in
                        ' parts(3) to parts(7).
                        Select Case parts(1)
                            Case "0"
                                ' The sub-record name is trimmed on its own, because Split leaves
                                ' every field with the spaces it had in the file.
                                parts(2) = parts(2).Trim
                                ' The sub-record name is compared as a whole string, so " set"
                                ' trims to "set" and matches, but "setpoint" or "sash" match none
                                ' of the six cases.
                                Select Case parts(2)
                                    ' The set record needs parts(3) to parts(5). The alarm
                                    ' sub-records need parts(3) to parts(7), with the in delay
                                    ' before the out delay.
                                    Case "set"
                                        ' Traced: "vavCfg= 0,set,100,50,500" gives channel 0 a
                                        ' setpoint of "100", CfmMinVol "50" and CfmMaxVol "500".
                                        .tbAVC6_vavCfg0Setpoint.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg0Setpoint = parts(3)
                                        .tbAVC6_vavCfg0CfmMinVol.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg0CfmMinVol = parts(4)
                                        .tbAVC6_vavCfg0CfmMaxVol.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg0CfmMaxVol = parts(5)
                                    Case "cfmalrm"
                                        ' The five-value alarm sub-records share one order: in
                                        ' delay, out delay, lower limit, upper limit, enable.
                                        ' "vavCfg= 0,cfmalrm,5,10,20,80,1" gives in delay "5" and
                                        ' enable "1".
                                        .tbAVC6_vavCfg0CfmAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg0CfmAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg0CfmAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg0CfmAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg0CfmAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg0CfmAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg0CfmAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg0CfmAlarmEnable = parts(7)
                                    Case "cfmdev"
                                        ' cfmdev reads the same five positions as cfmalrm and
                                        ' fills the CfmDev fields.
                                        .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg0CfmDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg0CfmDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg0CfmDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg0CfmDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg0CfmDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg0CfmDevAlarmEnable = parts(7)
                                    Case "fvalrm"
                                        ' fvalrm and fvdev repeat that five-position layout for
                                        ' the Fv fields.
                                        .tbAVC6_vavCfg0FvAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg0FvAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg0FvAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg0FvAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg0FvAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg0FvAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg0FvAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg0FvAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg0FvAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg0FvAlarmEnable = parts(7)
                                    Case "fvdev"
                                        ' Within this inner Select the names are compared whole,
                                        ' so the order of the sub-record cases does not matter,
                                        ' unlike the substring chain on parts(0).
                                        .tbAVC6_vavCfg0FvDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg0FvDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg0FvDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg0FvDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg0FvDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg0FvDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg0FvDevAlarmEnable = parts(7)
                                    ' sashalrm carries one value more than the other sub-records,
                                    ' reading up to parts(8).
                                    Case "sashalrm"
                                        ' sashalrm adds RelayInverted at parts(8), so a complete
                                        ' sashalrm line splits into nine entries, one more than
                                        ' the other alarm sub-records.
                                        .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg0SashPositionAlarmIndelay = parts(3)
                                        .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg0SashPositionAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg0SashPositionAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg0SashPositionAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg0SashPositionAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg0SashPositinAlarmEnable = parts(7)
                                        ' An eight-entry sashalrm line sets the five alarm pairs,
                                        ' then throws at tbAVC6_vavCfg0RelayInverted, leaving
                                        ' RelayInverted's box and variable unchanged.
                                        .tbAVC6_vavCfg0RelayInverted.Text = parts(8)
                                        AVCVariables.AVC6_vavCfg0RelayInverted = parts(8)
                                End Select
                            ' Channel 1 repeats channel 0's six sub-records at identical
                            ' positions; only the target names change.
                            Case "1"
                                ' The sub-record name is trimmed only once a channel case matches,
                                ' so for an unknown channel parts(2) is never touched.
                                parts(2) = parts(2).Trim
                                Select Case parts(2)
                                    Case "set"
                                        .tbAVC6_vavCfg1Setpoint.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg1Setpoint = parts(3)
                                        .tbAVC6_vavCfg1CfmMinVol.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg1CfmMinVol = parts(4)
                                        .tbAVC6_vavCfg1CfmMaxVol.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg1CfmMaxVol = parts(5)
                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg1CfmAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg1CfmAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg1CfmAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg1CfmAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg1CfmAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg1CfmAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg1CfmAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg1CfmAlarmEnable = parts(7)
                                    Case "cfmdev"
                                        .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg1CfmDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg1CfmDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg1CfmDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg1CfmDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg1CfmDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg1CfmDevAlarmEnable = parts(7)
                                    Case "fvalrm"
                                        .tbAVC6_vavCfg1FvAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg1FvAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg1FvAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg1FvAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg1FvAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg1FvAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg1FvAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg1FvAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg1FvAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg1FvAlarmEnable = parts(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg1FvDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg1FvDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg1FvDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg1FvDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg1FvDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg1FvDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg1FvDevAlarmEnable = parts(7)
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg1SashPositionAlarmIndelay = parts(3)
                                        .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg1SashPositionAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg1SashPositionAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg1SashPositionAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg1SashPositionAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg1SashPositinAlarmEnable = parts(7)
                                        .tbAVC6_vavCfg1RelayInverted.Text = parts(8)
                                        AVCVariables.AVC6_vavCfg1RelayInverted = parts(8)
                                End Select
                            ' Channel 2 follows the same pattern. Each vavCfg line updates one
                            ' sub-record of one channel and leaves the other five sub-records
                            ' untouched.
                            Case "2"
                                parts(2) = parts(2).Trim
                                Select Case parts(2)
                                    Case "set"
                                        .tbAVC6_vavCfg2Setpoint.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg2Setpoint = parts(3)
                                        .tbAVC6_vavCfg2CfmMinVol.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg2CfmMinVol = parts(4)
                                        .tbAVC6_vavCfg2CfmMaxVol.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg2CfmMaxVol = parts(5)
                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg2CfmAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg2CfmAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg2CfmAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg2CfmAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg2CfmAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg2CfmAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg2CfmAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg2CfmAlarmEnable = parts(7)
                                    Case "cfmdev"
                                        .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg2CfmDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg2CfmDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg2CfmDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg2CfmDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg2CfmDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg2CfmDevAlarmEnable = parts(7)
                                    Case "fvalrm"
                                        .tbAVC6_vavCfg2FvAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg2FvAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg2FvAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg2FvAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg2FvAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg2FvAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg2FvAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg2FvAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg2FvAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg2FvAlarmEnable = parts(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg2FvDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg2FvDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg2FvDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg2FvDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg2FvDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg2FvDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg2FvDevAlarmEnable = parts(7)
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg2SashPositionAlarmIndelay = parts(3)
                                        .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg2SashPositionAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg2SashPositionAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg2SashPositionAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg2SashPositionAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg2SashPositinAlarmEnable = parts(7)
                                        .tbAVC6_vavCfg2RelayInverted.Text = parts(8)
                                        AVCVariables.AVC6_vavCfg2RelayInverted = parts(8)
                                End Select
                            ' Channel 3 is the highest. "vavCfg= 4,..." matches no case, and the
                            ' line changes nothing.
                            Case "3"
                                parts(2) = parts(2).Trim
                                Select Case parts(2)
                                    Case "set"
                                        .tbAVC6_vavCfg3Setpoint.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg3Setpoint = parts(3)
                                        .tbAVC6_vavCfg3CfmMinVol.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg3CfmMinVol = parts(4)
                                        .tbAVC6_vavCfg3CfmMaxVol.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg3CfmMaxVol = parts(5)
                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg3CfmAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg3CfmAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg3CfmAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg3CfmAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg3CfmAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg3CfmAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg3CfmAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg3CfmAlarmEnable = parts(7)
                                    Case "cfmdev"
                                        .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg3CfmDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg3CfmDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg3CfmDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg3CfmDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg3CfmDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg3CfmDevAlarmEnable = parts(7)
                                    Case "fvalrm"
                                        .tbAVC6_vavCfg3FvAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg3FvAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg3FvAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg3FvAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg3FvAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg3FvAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg3FvAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg3FvAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg3FvAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg3FvAlarmEnable = parts(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg3FvDevAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg3FvDevAlarmInDelay = parts(3)
                                        .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg3FvDevAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg3FvDevAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg3FvDevAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg3FvDevAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg3FvDevAlarmEnable = parts(7)
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text = parts(3)
                                        AVCVariables.AVC6_vavCfg3SashPositionAlarmIndelay = parts(3)
                                        .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text = parts(4)
                                        AVCVariables.AVC6_vavCfg3SashPositionAlarmOutDelay = parts(4)
                                        .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text = parts(5)
                                        AVCVariables.AVC6_vavCfg3SashPositionAlarmLowerLimit = parts(5)
                                        .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text = parts(6)
                                        AVCVariables.AVC6_vavCfg3SashPositionAlarmUpperLimit = parts(6)
                                        .tbAVC6_vavCfg3SashPositionAlarmEnable.Text = parts(7)
                                        AVCVariables.AVC6_vavCfg3SashPositinAlarmEnable = parts(7)
                                        .tbAVC6_vavCfg3RelayInverted.Text = parts(8)
                                        AVCVariables.AVC6_vavCfg3RelayInverted = parts(8)
                                End Select
                        End Select
                    ElseIf parts(0).Contains("cfmAlrm") Then
                        ' In this record the out delay comes first and the in delay second, the
                        ' reverse of the vavCfg alarm sub-records. Seven values are read, parts(1)
                        ' to parts(7).
                        .tbAVC6_cfmAlrmOutDelay.Text = parts(1)
                        AVCVariables.AVC6_cfmAlrmOutDelay = parts(1)
                        .tbAVC6_cfmAlrmInDelay.Text = parts(2)
                        AVCVariables.AVC6_cfmAlrmIndelay = parts(2)
                        .tbAVC6_cfmAlrmLowerThreshold.Text = parts(3)
                        AVCVariables.AVC6_cfmAlrmLowerthreshold = parts(3)
                        .tbAVC6_cfmAlrmUpperThreshold.Text = parts(4)
                        AVCVariables.AVC6_cfmAlrmUpperThreshold = parts(4)
                        .tbAVC6_cfmAlrmPolarity.Text = parts(5)
                        AVCVariables.AVC6_cfmAlrmPolarity = parts(5)
                        .tbAVC6_cfmAlrmEnabled.Text = parts(6)
                        AVCVariables.AVC6_cfmAlrmEnabled = parts(6)
                        ' Status is the seventh value, so a full cfmAlrm line has eight entries.
                        ' AVRCreateViewerConfigFile writes the status box back as well.
                        .tbAVC6_cfmAlrmStatus.Text = parts(7)
                        AVCVariables.AVC6_cfmAlrmStatus = parts(7)

                    ElseIf parts(0).Contains("devAlrm") Then
                        ' Same layout as cfmAlrm: out delay, in delay, lower and upper threshold,
                        ' polarity, enabled, status.
                        .tbAVC6_devAlrmOutDelay.Text = parts(1)
                        AVCVariables.AVC6_devAlrmOutDelay = parts(1)
                        .tbAVC6_devAlrmInDelay.Text = parts(2)
                        AVCVariables.AVC6_devAlrmIndelay = parts(2)
                        .tbAVC6_devAlrmLowerThreshold.Text = parts(3)
                        AVCVariables.AVC6_devAlrmLowerthreshold = parts(3)
                        .tbAVC6_devAlrmUpperThreshold.Text = parts(4)
                        AVCVariables.AVC6_devAlrmUpperThreshold = parts(4)
                        .tbAVC6_devAlrmPolarity.Text = parts(5)
                        AVCVariables.AVC6_devAlrmPolarity = parts(5)
                        .tbAVC6_devAlrmEnabled.Text = parts(6)
                        AVCVariables.AVC6_devAlrmEnabled = parts(6)
                        .tbAVC6_devAlrmStatus.Text = parts(7)
                        AVCVariables.AVC6_devAlrmStatus = parts(7)

                    ElseIf parts(0).StartsWith("avSet") Then
                        ' This is the only branch tested with StartsWith, so parts(0) must begin
                        ' with "avSet". " avSet=1", with a leading space, matches no branch at
                        ' all, while "avSetting=2" would land here. Only parts(1) is read.
                        .tbAVC6_avSet1_Mode.Text = parts(1)
                        AVCVariables.AVC6_avSet1_Mode = parts(1)
                    ElseIf parts(0).Contains("lfecCut") Then
                        ' Six values follow the key; each is also kept in its Factory_ variable
                        ' for the diagnostic comparison.
                        .tbAVC6_LFECCutDisable_1_2.Text = parts(1)
                        ' Traced: "lfecCut=1,0,1,0,30,15" gives LFECCutDisable_1_2 "1" and
                        ' LFECCutEnable_1_2 "0", the 3_4 pair "1" and "0",
                        ' HzToDisableLFEC1SideFlow "30" and ValvePercentToDisableLFEC1SideFlow
                        ' "15".
                        SharedVariables.Factory_LFECCutDisable1_2 = parts(1)
                        .tbAVC6_LFECCutEnable_1_2.Text = parts(2)
                        SharedVariables.Factory_LFECCutEnable1_2 = parts(2)
                        .tbAVC6_LFECCutDisable_3_4.Text = parts(3)
                        SharedVariables.Factory_LFECCutDisable3_4 = parts(3)
                        .tbAVC6_LFECCutEnable_3_4.Text = parts(4)
                        SharedVariables.Factory_LFECCutEnable3_4 = parts(4)
                        .tbAVC6_HzToDisableLFEC1SideFlow.Text = parts(5)
                        SharedVariables.Factory_HzToDisableLFEC1SideFlow = parts(5)
                        .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = parts(6)
                        SharedVariables.Factory_ValvePercentToDisableLFEC1SideFlow = parts(6)
                    ElseIf parts(0).Contains("lfecOn") Then
                        ' lfecOn carries one value per channel, 1 to 4 in order, so
                        ' "lfecOn=1,1,0,0" sets channels 1 and 2 to "1" and channels 3 and 4 to
                        ' "0".
                        .tbAVC6_lfecOn1.Text = parts(1)
                        SharedVariables.Factory_lfecOn1 = parts(1)
                        .tbAVC6_lfecOn2.Text = parts(2)
                        SharedVariables.Factory_lfecOn2 = parts(2)
                        .tbAVC6_lfecOn3.Text = parts(3)
                        SharedVariables.Factory_lfecOn3 = parts(3)
                        .tbAVC6_lfecOn4.Text = parts(4)
                        SharedVariables.Factory_lfecOn4 = parts(4)
                    ElseIf parts(0).Contains("lfecOff") Then
                        ' lfecOff uses the same four positions as lfecOn. The key texts differ
                        ' after "lfecO", so neither branch can catch the other's lines.
                        .tbAVC6_lfecOff1.Text = parts(1)
                        SharedVariables.Factory_lfecOff1 = parts(1)
                        .tbAVC6_lfecOff2.Text = parts(2)
                        SharedVariables.Factory_lfecOff2 = parts(2)
                        .tbAVC6_lfecOff3.Text = parts(3)
                        SharedVariables.Factory_lfecOff3 = parts(3)
                        .tbAVC6_lfecOff4.Text = parts(4)
                        SharedVariables.Factory_lfecOff4 = parts(4)
                    ElseIf parts(0).Contains("actLimit") Then
                        ' Traced with the example above: "actLimit=10,90,5,30" sets lo "10", hi
                        ' "90", ActuatorDeviationFaultPercent "5" and ActuatorFaultInDelay "30".
                        .tbAVC6_actLimit_lo.Text = parts(1)
                        AVCVariables.AVC6_actLimit_lo = parts(1)
                        .tbAVC6_actLimit_hi.Text = parts(2)
                        AVCVariables.AVC6_actLimit_hi = parts(2)
                        .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = parts(3)
                        AVCVariables.AVC6_actLimit_ActuatorDeviationFaultPercent = parts(3)
                        .tbAVC6_actLimit_ActuatorFaultInDelay.Text = parts(4)
                        AVCVariables.AVC6_actLimit_ActuatorFaultInDelay = parts(4)
                    ElseIf parts(0).Contains("actOvr") Then
                        ' actOvr has two values, Enabled then Position, so "actOvr=1,45" gives "1"
                        ' and "45".
                        .tbAVC6_actOvr_Enabled.Text = parts(1)
                        AVCVariables.AVC6_actOvr_Enabled = parts(1)
                        .tbAVC6_actOvr_Position.Text = parts(2)
                        AVCVariables.AVC6_actOvr_Position = parts(2)
                    ElseIf parts(0).Contains("vlvId") Then
                        ' Valve selector 1 or 2, trimmed; the identifier itself is in parts(2).
                        parts(1) = parts(1).Trim
                        ' Traced: "vlvId= 1,V22" trims " 1" to "1" and puts "V22" in
                        ' tbAVC6_vlvId1. An identifier holding a comma would be cut at it.
                        Select Case parts(1)
                            Case "1"
                                .tbAVC6_vlvId1.Text = parts(2)
                                AVCVariables.AVC6_vlvId1 = parts(2)
                            Case "2"
                                .tbAVC6_vlvId2.Text = parts(2)
                                AVCVariables.AVC6_vlvId2 = parts(2)
                        End Select
                    ElseIf parts(0).Contains("adjCfm") Then
                        ' Both adjCfm values share one line with no selector: parts(1) goes to
                        ' adjCfm0 and parts(2) to adjCfm1.
                        .tbAVC6_adjCfm0.Text = parts(1)
                        SharedVariables.Factory_adjCfm0 = parts(1)
                        .tbAVC6_adjCfm1.Text = parts(2)
                        SharedVariables.Factory_adjCfm1 = parts(2)
                    ElseIf parts(0).Contains("cfmCal") Then
                        ' The trimmed selector is stored as the first value. Selector 0 fills the
                        ' fields named for channels 1 and 2, and selector 1 those for channels 3
                        ' and 4. Both need parts(1) to parts(5).
                        parts(1) = parts(1).Trim
                        ' cfmCal selectors start at 0, and the case chosen decides which channel
                        ' pair's fields receive the four values.
                        Select Case parts(1)
                            Case "0"
                                ' Traced: "cfmCal=0,20,100,200,1000" gives CfmCal0 "0", and for
                                ' channels 1_2 LowHz "20", LowCfm "100", HighHz "200" and HighCfm
                                ' "1000".
                                .tbAVC6_CfmCal0.Text = parts(1)
                                SharedVariables.Factory_CfmCal0 = parts(1)
                                .tbAVC6_CfmCal0Ch1_2LowHz.Text = parts(2)
                                SharedVariables.Factory_CfmCal0Ch1_2LowHz = parts(2)
                                .tbAVC6_CfmCal0Ch1_2LowCfm.Text = parts(3)
                                SharedVariables.Factory_CfmCal0Ch1_2LowCfm = parts(3)
                                .tbAVC6_CfmCal0Ch1_2HighHz.Text = parts(4)
                                SharedVariables.Factory_CfmCal0Ch1_2HighHz = parts(4)
                                .tbAVC6_CfmCal0Ch1_2HighCfm.Text = parts(5)
                                SharedVariables.Factory_CfmCal0Ch1_2HighCfm = parts(5)
                            Case "1"
                                ' Selector 1 reads the same positions as selector 0 but writes
                                ' them into the Ch3_4 fields.
                                .tbAVC6_CfmCal1.Text = parts(1)
                                SharedVariables.Factory_CfmCal1 = parts(1)
                                .tbAVC6_CfmCal1Ch3_4LowHz.Text = parts(2)
                                SharedVariables.Factory_CfmCal1Ch3_4LowHz = parts(2)
                                .tbAVC6_CfmCal1Ch3_4LowCfm.Text = parts(3)
                                SharedVariables.Factory_CfmCal1Ch3_4LowCfm = parts(3)
                                .tbAVC6_CfmCal1Ch3_4HighHz.Text = parts(4)
                                SharedVariables.Factory_CfmCal1Ch3_4HighHz = parts(4)
                                .tbAVC6_CfmCal1Ch3_4HighCfm.Text = parts(5)
                                SharedVariables.Factory_CfmCal1Ch3_4HighCfm = parts(5)
                        End Select
                    ElseIf parts(0).Contains("maxCfm") Then
                        ' maxCfm holds two values, the 1_2 channel pair first and the 3_4 pair
                        ' second.
                        .tbAVC6_maxCfm1_2.Text = parts(1)
                        SharedVariables.Factory_maxCfm1_2 = parts(1)
                        .tbAVC6_maxCfm3_4.Text = parts(2)
                        SharedVariables.Factory_maxCfm3_4 = parts(2)
                    ElseIf parts(0).Contains("fArea") Then
                        ' The duct area is kept as text, so "fArea=0.75" gives "0.75". A decimal
                        ' comma, as in "0,75", would leave "0" here and "75" unread.
                        .tbAVC6_DuctArea.Text = parts(1)
                        SharedVariables.Factory_DuctArea = parts(1)
                    ElseIf parts(0).Contains("fCut") Then
                        ' Four values: two cutoff ratios followed by two minimum frequencies, each
                        ' pair in channel order 1_2 then 3_4.
                        .tbAVC6_Hi_LoCutoffRatio1_2.Text = parts(1)
                        ' Traced: "fCut=2,2,5,5" gives both Hi_LoCutoffRatio fields "2" and both
                        ' MinFreq fields "5".
                        SharedVariables.Factory_Hi_LoCutoffRatio1_2 = parts(1)
                        .tbAVC6_Hi_LoCutoffRatio3_4.Text = parts(2)
                        SharedVariables.Factory_Hi_LoCutoffRatio3_4 = parts(2)
                        .tbAVC6_MinFreq1_2.Text = parts(3)
                        SharedVariables.Factory_MinFreq1_2 = parts(3)
                        .tbAVC6_MinFreq3_4.Text = parts(4)
                        SharedVariables.Factory_MinFreq3_4 = parts(4)
                    ElseIf parts(0).Contains("flFact") Then
                        ' This record has one value. None of the preceding key texts occurs inside
                        ' "flFact", and "flFact" occurs in none of them.
                        .tbAVC6_flFactor.Text = parts(1)
                        AVCVariables.AVC6_flFactor = parts(1)
                    ElseIf parts(0).Contains("filtc") Then
                        ' Positions 3 and 4 are not read. The line still needs at least seven
                        ' entries, because parts(6) is.
                        .tbAVC6_DisplayedCfmFilter.Text = parts(1)
                        ' Traced with the save method's layout: "filtc=1,2,,,3,4" splits into
                        ' seven entries with the two empty ones at parts(3) and parts(4), so the
                        ' face open-area filters read "3" and "4".
                        AVCVariables.AVC6_DisplayedCfmFilter = parts(1)
                        .tbAVC6_AoCfmFilter.Text = parts(2)
                        AVCVariables.AVC6_AoCfmFilter = parts(2)
                        .tbAVC6_DisplayedFaceOpenAreaFilter.Text = parts(5)
                        AVCVariables.AVC6_DisplayedFaceOpenAreaFilter = parts(5)
                        .tbAVC6_AoFaceOpenAreaFilter.Text = parts(6)
                        AVCVariables.AVC6_AoFaceOpenAreaFilter = parts(6)
                    ElseIf parts(0).Contains("flPid") Then
                        ' Position 6 is skipped and position 7 is read, so this record needs at
                        ' least eight entries.
                        .tbAVC6_flPid_P.Text = parts(1)
                        ' Traced: "flPid=1,0.5,0,0,2,,300" gives P "1", I "0.5", D "0", Action "0"
                        ' and DeadBand "2". parts(6) is the empty entry that the save method
                        ' leaves.
                        AVCVariables.AVC6_flPid_P = parts(1)
                        .tbAVC6_flPid_I.Text = parts(2)
                        AVCVariables.AVC6_flPid_I = parts(2)
                        .tbAVC6_flPid_D.Text = parts(3)
                        AVCVariables.AVC6_flPid_D = parts(3)
                        .tbAVC6_flPid_Action.Text = parts(4)
                        AVCVariables.AVC6_flPid_Action = parts(4)
                        .tbAVC6_flPid_DeadBand.Text = parts(5)
                        AVCVariables.AVC6_flPid_DeadBand = parts(5)
                        ' parts(7), "300" in the example above, is what tbAVC6_flPid_MinFlow
                        ' shows.
                        .tbAVC6_flPid_MinFlow.Text = parts(7)
                    ElseIf parts(0).Contains("flUnits") Then
                        ' Position 2 is skipped. Display units come from parts(3), so at least
                        ' four entries are needed.
                        .tbAVC6_BacNetVolUnits.Text = parts(1)
                        ' Traced: "flUnits=0,,1" gives BacNetVolUnits "0" and DisplayVolUnits "1".
                        ' The empty parts(2) is the gap that the save method writes as ",,".
                        AVCVariables.AVC6_BacNetVolUnits = parts(1)
                        .tbAVC6_DisplayVolUnits.Text = parts(3)
                        AVCVariables.AVC6_DisplayVolUnits = parts(3)
                    ElseIf parts(0).Contains("ftune") Then
                        ' The first value goes to Factory_FtunFilterMax as well as to
                        ' tbAVC6_FtuneFilterMax, and the second to Factory_FtunefAtFilterMax.
                        .tbAVC6_FtuneFilterMax.Text = parts(1)
                        SharedVariables.Factory_FtunFilterMax = parts(1)
                        .tbAVC6_FtunefAtFilterMax.Text = parts(2)
                        SharedVariables.Factory_FtunefAtFilterMax = parts(2)
                    ElseIf parts(0).Contains("bacBaud") Then
                        ' Baud rate, then object name, then description. A comma inside the name
                        ' or description would split it and shift the fields that follow.
                        .tbAVC6_BACnetSpeed.Text = parts(1)
                        ' Traced: "bacBaud=38400,Hood1,Lab hood" gives speed "38400", object name
                        ' "Hood1" and description "Lab hood"; the space inside the description
                        ' survives.
                        SharedVariables.Factory_BACnetSpeed = parts(1)
                        .tbAVC6_BACnetDeviceObjectName.Text = parts(2)
                        SharedVariables.Factory_BACnetDeviceObjectName = parts(2)
                        .tbAVC6_BACnetDeviceObjectDescription.Text = parts(3)
                        SharedVariables.Factory_BACnetDeviceObjectDescription = parts(3)
                    ElseIf parts(0).Contains("flshCnt") Then
                        ' This record has one value. The save method's last line, "flshWrite=1",
                        ' contains none of the key texts in this chain, so this branch and all the
                        ' others pass it over.
                        .tbAVC6_FlashCount.Text = parts(1)
                        SharedVariables.Factory_FlashCount = parts(1)
                    End If
                Catch ex As IndexOutOfRangeException
                    ' Without this catch, one short record would end the load and leave file
                    ' number 2 open, because FileClose(2) sits after the loop. With it, the rest
                    ' of that record is skipped and reading goes on with the next line.
                    Continue While
                End Try
            End With
        End While

        ' Reached only when the loop finishes; exceptions from opening, reading or unscrambling
        ' leave the method before this point.
        FileClose(2)
    End Sub

    ''' <summary>
    ''' Writes the records that AVRLoadViewer reads, from frmAVR6Viewer's text boxes, to the file
    ''' named in its SaveFileDialog1. Fields the form has no box for are left empty in place.
    ''' </summary>
    Friend Sub AVRCreateViewerConfigFile()

        ' Output mode creates the file, or empties an existing one, before any record is written.
        ' FileOpen sits before the Try, so if it fails the Finally below never runs and no close
        ' is attempted.
        FileSystem.FileOpen(1, frmAVR6Viewer.SaveFileDialog1.FileName, OpenMode.Output)

        ' Everything after a successful open is inside this Try, so file number 1 is closed
        ' whether building and writing the records succeeds or throws.
        Try
            With frmAVR6Viewer
                ' The whole array is built from the text boxes before the first line is written.
                ' The version record comes first, and AVRLoadViewer decides whether to unscramble
                ' from whether the first raw line it reads contains "version". The "= " after
                ' version, vavCfg and vlvId puts a space into parts(1) on reload; the selectors
                ' are trimmed there, but the board version keeps it.
                Dim records As String() = {
                    "version= " & .tbAVC6_TransmitterVersion.Text & "," & .tbAVC6_CompileDate.Text & "," & .tbAVC6_DisplayVersion.Text,
                    "cpuId=" & .tbAVC6_CpuIdNumber.Text,
                    "cpuType=" & .tbAVC6_CpuType.Text,
                    "bleConfig1=" & .tbAVC6_BTTagNumber.Text & "," & .tbAVC6_bleEnabled.Text & "," & .tbAVC6_bleConfigured.Text & "," & .tbAVC6_bleRequestsTimeout.Text & "," & .tbAVC6_resetBluetoothTimeout.Text,
                    "macAddr=" & .tbAVC6_macAddress.Text,
                    "vavCfg= 0,set," & .tbAVC6_vavCfg0Setpoint.Text & "," & .tbAVC6_vavCfg0CfmMinVol.Text & "," & .tbAVC6_vavCfg0CfmMaxVol.Text,
                    "vavCfg= 0,cfmalrm," & .tbAVC6_vavCfg0CfmAlarmInDelay.Text & "," & .tbAVC6_vavCfg0CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0CfmAlarmEnable.Text,
                    "vavCfg= 0,cfmdev," & .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0CfmDevAlarmEnable.Text,
                    "vavCfg= 0,fvalrm," & .tbAVC6_vavCfg0FvAlarmInDelay.Text & "," & .tbAVC6_vavCfg0FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0FvAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg0FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0FvAlarmEnable.Text,
                    "vavCfg= 0,fvdev," & .tbAVC6_vavCfg0FvDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0FvDevAlarmEnable.Text,
                    "vavCfg= 0,sashalrm," & .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text & "," & .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg0RelayInverted.Text,
                    "vavCfg= 1,set," & .tbAVC6_vavCfg1Setpoint.Text & "," & .tbAVC6_vavCfg1CfmMinVol.Text & "," & .tbAVC6_vavCfg1CfmMaxVol.Text,
                    "vavCfg= 1,cfmalrm," & .tbAVC6_vavCfg1CfmAlarmInDelay.Text & "," & .tbAVC6_vavCfg1CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1CfmAlarmEnable.Text,
                    "vavCfg= 1,cfmdev," & .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1CfmDevAlarmEnable.Text,
                    "vavCfg= 1,fvalrm," & .tbAVC6_vavCfg1FvAlarmInDelay.Text & "," & .tbAVC6_vavCfg1FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1FvAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg1FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1FvAlarmEnable.Text,
                    "vavCfg= 1,fvdev," & .tbAVC6_vavCfg1FvDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1FvDevAlarmEnable.Text,
                    "vavCfg= 1,sashalrm," & .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text & "," & .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg1RelayInverted.Text,
                    "vavCfg= 2,set," & .tbAVC6_vavCfg2Setpoint.Text & "," & .tbAVC6_vavCfg2CfmMinVol.Text & "," & .tbAVC6_vavCfg2CfmMaxVol.Text,
                    "vavCfg= 2,cfmalrm," & .tbAVC6_vavCfg2CfmAlarmInDelay.Text & "," & .tbAVC6_vavCfg2CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2CfmAlarmEnable.Text,
                    "vavCfg= 2,cfmdev," & .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2CfmDevAlarmEnable.Text,
                    "vavCfg= 2,fvalrm," & .tbAVC6_vavCfg2FvAlarmInDelay.Text & "," & .tbAVC6_vavCfg2FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2FvAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg2FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2FvAlarmEnable.Text,
                    "vavCfg= 2,fvdev," & .tbAVC6_vavCfg2FvDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2FvDevAlarmEnable.Text,
                    "vavCfg= 2,sashalrm," & .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text & "," & .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg2RelayInverted.Text,
                    "vavCfg= 3,set," & .tbAVC6_vavCfg3Setpoint.Text & "," & .tbAVC6_vavCfg3CfmMinVol.Text & "," & .tbAVC6_vavCfg3CfmMaxVol.Text,
                    "vavCfg= 3,cfmalrm," & .tbAVC6_vavCfg3CfmAlarmInDelay.Text & "," & .tbAVC6_vavCfg3CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3CfmAlarmEnable.Text,
                    "vavCfg= 3,cfmdev," & .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3CfmDevAlarmEnable.Text,
                    "vavCfg= 3,fvalrm," & .tbAVC6_vavCfg3FvAlarmInDelay.Text & "," & .tbAVC6_vavCfg3FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3FvAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg3FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3FvAlarmEnable.Text,
                    "vavCfg= 3,fvdev," & .tbAVC6_vavCfg3FvDevAlarmInDelay.Text & "," & .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3FvDevAlarmEnable.Text,
                    "vavCfg= 3,sashalrm," & .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text & "," & .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text & "," & .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg3RelayInverted.Text,
                    "aoCfg=1," & .tbAVC6_AoCfg1Units.Text & "," & .tbAVC6_AoCfg1Mode.Text & "," & .tbAVC6_AoCfg1UserSetting.Text,
                    "aoCfg=2," & .tbAVC6_AoCfg2Units.Text & "," & .tbAVC6_AoCfg2Mode.Text & "," & .tbAVC6_AoCfg2UserSetting.Text,
                    "aoCfg=3," & .tbAVC6_AoCfg3Units.Text & "," & .tbAVC6_AoCfg3Mode.Text & "," & .tbAVC6_AoCfg3UserSetting.Text,
                    "cfmCal=0," & .tbAVC6_CfmCal0Ch1_2LowHz.Text & "," & .tbAVC6_CfmCal0Ch1_2LowCfm.Text & "," & .tbAVC6_CfmCal0Ch1_2HighHz.Text & "," & .tbAVC6_CfmCal0Ch1_2HighCfm.Text,
                    "cfmCal=1," & .tbAVC6_CfmCal1Ch3_4LowHz.Text & "," & .tbAVC6_CfmCal1Ch3_4LowCfm.Text & "," & .tbAVC6_CfmCal1Ch3_4HighHz.Text & "," & .tbAVC6_CfmCal1Ch3_4HighCfm.Text,
                    "actCh=" & .tbAVC6_ActiveChannels.Text,
                    "fCut=" & .tbAVC6_Hi_LoCutoffRatio1_2.Text & "," & .tbAVC6_Hi_LoCutoffRatio3_4.Text & "," & .tbAVC6_MinFreq1_2.Text & "," & .tbAVC6_MinFreq3_4.Text,
                    "fArea=" & .tbAVC6_DuctArea.Text,
                    "flFact=" & .tbAVC6_flFactor.Text,
                    "flUnits=" & .tbAVC6_BacNetVolUnits.Text & ",," & .tbAVC6_DisplayVolUnits.Text,
                    "flPid=" & .tbAVC6_flPid_P.Text & "," & .tbAVC6_flPid_I.Text & "," & .tbAVC6_flPid_D.Text & "," & .tbAVC6_flPid_Action.Text & "," & .tbAVC6_flPid_DeadBand.Text & ",," & .tbAVC6_flPid_MinFlow.Text,
                    "lfecOn=" & .tbAVC6_lfecOn1.Text & "," & .tbAVC6_lfecOn2.Text & "," & .tbAVC6_lfecOn3.Text & "," & .tbAVC6_lfecOn4.Text,
                    "lfecOff=" & .tbAVC6_lfecOff1.Text & "," & .tbAVC6_lfecOff2.Text & "," & .tbAVC6_lfecOff3.Text & "," & .tbAVC6_lfecOff4.Text,
                    "adjCfm=" & .tbAVC6_adjCfm0.Text & "," & .tbAVC6_adjCfm1.Text,
                    "avSet=" & .tbAVC6_avSet1_Mode.Text,
                    "aiScale=1," & .tbAVC6_aiScale1_FullScaleInput.Text & "," & .tbAVC6_aiScale1_Vref.Text & "," & .tbAVC6_aiScale1_PrimaryCal1x.Text & "," & .tbAVC6_aiScale1_PrimaryCal1y.Text & "," & .tbAVC6_aiScale1_PrimaryCal2x.Text & "," & .tbAVC6_aiScale1_PrimaryCal2y.Text & "," & .tbAVC6_aiScale1_Type.Text & "," & .tbAVC6_aiScale1_TypeP1.Text & "," & .tbAVC6_aiScale1_TypeP2.Text & "," & .tbAVC6_aiScale1_TypeP3.Text & "," & .tbAVC6_aiScale1_TypeP4.Text & "," & .tbAVC6_aiScale1_SecondaryCal1x.Text & "," & .tbAVC6_aiScale1_SecondaryCal1y.Text & "," & .tbAVC6_aiScale1_SecondaryCal2x.Text & "," & .tbAVC6_aiScale1_SecondaryCal2y.Text & "," & .tbAVC6_aiScale1_MinInput.Text & "," & .tbAVC6_aiScale1_MaxInput.Text,
                    "aiScale=2," & .tbAVC6_aiScale2_FullScaleInput.Text & "," & .tbAVC6_aiScale2_Vref.Text & "," & .tbAVC6_aiScale2_PrimaryCal1x.Text & "," & .tbAVC6_aiScale2_PrimaryCal1y.Text & "," & .tbAVC6_aiScale2_PrimaryCal2x.Text & "," & .tbAVC6_aiScale2_PrimaryCal2y.Text & "," & .tbAVC6_aiScale2_Type.Text & "," & .tbAVC6_aiScale2_TypeP1.Text & "," & .tbAVC6_aiScale2_TypeP2.Text & "," & .tbAVC6_aiScale2_TypeP3.Text & "," & .tbAVC6_aiScale2_TypeP4.Text & "," & .tbAVC6_aiScale2_SecondaryCal1x.Text & "," & .tbAVC6_aiScale2_SecondaryCal1y.Text & "," & .tbAVC6_aiScale2_SecondaryCal2x.Text & "," & .tbAVC6_aiScale2_SecondaryCal2y.Text & "," & .tbAVC6_aiScale2_MinInput.Text & "," & .tbAVC6_aiScale2_MaxInput.Text,
                    "aiScale=3," & .tbAVC6_aiScale3_FullScaleInput.Text & "," & .tbAVC6_aiScale3_Vref.Text & "," & .tbAVC6_aiScale3_PrimaryCal1x.Text & "," & .tbAVC6_aiScale3_PrimaryCal1y.Text & "," & .tbAVC6_aiScale3_PrimaryCal2x.Text & "," & .tbAVC6_aiScale3_PrimaryCal2y.Text & "," & .tbAVC6_aiScale3_Type.Text & "," & .tbAVC6_aiScale3_TypeP1.Text & "," & .tbAVC6_aiScale3_TypeP2.Text & "," & .tbAVC6_aiScale3_TypeP3.Text & "," & .tbAVC6_aiScale3_TypeP4.Text & "," & .tbAVC6_aiScale3_SecondaryCal1x.Text & "," & .tbAVC6_aiScale3_SecondaryCal1y.Text & "," & .tbAVC6_aiScale3_SecondaryCal2x.Text & "," & .tbAVC6_aiScale3_SecondaryCal2y.Text & "," & .tbAVC6_aiScale3_MinInput.Text & "," & .tbAVC6_aiScale3_MaxInput.Text,
                    "aiScale=4," & .tbAVC6_aiScale4_FullScaleInput.Text & "," & .tbAVC6_aiScale4_Vref.Text & "," & .tbAVC6_aiScale4_PrimaryCal1x.Text & "," & .tbAVC6_aiScale4_PrimaryCal1y.Text & "," & .tbAVC6_aiScale4_PrimaryCal2x.Text & "," & .tbAVC6_aiScale4_PrimaryCal2y.Text & "," & .tbAVC6_aiScale4_Type.Text & "," & .tbAVC6_aiScale4_TypeP1.Text & "," & .tbAVC6_aiScale4_TypeP2.Text & "," & .tbAVC6_aiScale4_TypeP3.Text & "," & .tbAVC6_aiScale4_TypeP4.Text & "," & .tbAVC6_aiScale4_SecondaryCal1x.Text & "," & .tbAVC6_aiScale4_SecondaryCal1y.Text & "," & .tbAVC6_aiScale4_SecondaryCal2x.Text & "," & .tbAVC6_aiScale4_SecondaryCal2y.Text & "," & .tbAVC6_aiScale4_MinInput.Text & "," & .tbAVC6_aiScale4_MaxInput.Text,
                    "aoScale=1," & .tbAVC6_aoScale1FullScaleOutput.Text & "," & .tbAVC6_aoScale1Cal1x.Text & "," & .tbAVC6_aoScale1Cal1y.Text & "," & .tbAVC6_aoScale1Cal2x.Text & "," & .tbAVC6_aoScale1Cal2y.Text & "," & .tbAVC6_aoScale1MinOutput.Text & "," & .tbAVC6_aoScale1MaxOutput.Text,
                    "aoScale=2," & .tbAVC6_aoScale2FullScaleOutput.Text & "," & .tbAVC6_aoScale2Cal1x.Text & "," & .tbAVC6_aoScale2Cal1y.Text & "," & .tbAVC6_aoScale2Cal2x.Text & "," & .tbAVC6_aoScale2Cal2y.Text & "," & .tbAVC6_aoScale2MinOutput.Text & "," & .tbAVC6_aoScale2MaxOutput.Text,
                    "aoScale=3," & .tbAVC6_aoScale3FullScaleOutput.Text & "," & .tbAVC6_aoScale3Cal1x.Text & "," & .tbAVC6_aoScale3Cal1y.Text & "," & .tbAVC6_aoScale3Cal2x.Text & "," & .tbAVC6_aoScale3Cal2y.Text & "," & .tbAVC6_aoScale3MinOutput.Text & "," & .tbAVC6_aoScale3MaxOutput.Text,
                    "maxCfm=" & .tbAVC6_maxCfm1_2.Text & "," & .tbAVC6_maxCfm3_4.Text,
                    "actLimit=" & .tbAVC6_actLimit_lo.Text & "," & .tbAVC6_actLimit_hi.Text & "," & .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text & "," & .tbAVC6_actLimit_ActuatorFaultInDelay.Text,
                    "actOvr=" & .tbAVC6_actOvr_Enabled.Text & "," & .tbAVC6_actOvr_Position.Text,
                    "cfmAlrm=" & .tbAVC6_cfmAlrmOutDelay.Text & "," & .tbAVC6_cfmAlrmInDelay.Text & "," & .tbAVC6_cfmAlrmLowerThreshold.Text & "," & .tbAVC6_cfmAlrmUpperThreshold.Text & "," & .tbAVC6_cfmAlrmPolarity.Text & "," & .tbAVC6_cfmAlrmEnabled.Text & "," & .tbAVC6_cfmAlrmStatus.Text,
                    "devAlrm=" & .tbAVC6_devAlrmOutDelay.Text & "," & .tbAVC6_devAlrmInDelay.Text & "," & .tbAVC6_devAlrmLowerThreshold.Text & "," & .tbAVC6_devAlrmUpperThreshold.Text & "," & .tbAVC6_devAlrmPolarity.Text & "," & .tbAVC6_devAlrmEnabled.Text & "," & .tbAVC6_devAlrmStatus.Text,
                    "vlvId= 1," & .tbAVC6_vlvId1.Text,
                    "vlvId= 2," & .tbAVC6_vlvId2.Text,
                    "tagString=" & .tbAVC6_DevTagString.Text,
                    "modelString=" & .tbAVC6_DevModelString.Text,
                    "mfrDate=" & .tbAVC6_DevMfrDate.Text,
                    "lfecCut=" & .tbAVC6_LFECCutDisable_1_2.Text & "," & .tbAVC6_LFECCutEnable_1_2.Text & "," & .tbAVC6_LFECCutDisable_3_4.Text & "," & .tbAVC6_LFECCutEnable_3_4.Text & "," & .tbAVC6_HzToDisableLFEC1SideFlow.Text & "," & .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text,
                    "ftune=" & .tbAVC6_FtuneFilterMax.Text & "," & .tbAVC6_FtunefAtFilterMax.Text,
                    "bacBaud=" & .tbAVC6_BACnetSpeed.Text & "," & .tbAVC6_BACnetDeviceObjectName.Text & "," & .tbAVC6_BACnetDeviceObjectDescription.Text,
                    "bacDevId=" & .tbAVC6_BACnetDeviceId.Text,
                    "diCfg=0," & .tbAVC6_diCfg0ActiveInactiveDelay.Text & "," & .tbAVC6_diCfg0InactiveActiveDelay.Text & "," & .tbAVC6_diCfg0Enable.Text,
                    "diCfg=1," & .tbAVC6_diCfg1ActiveInactiveDelay.Text & "," & .tbAVC6_diCfg1InactiveActiveDelay.Text & "," & .tbAVC6_diCfg1Enable.Text,
                    "filtc=" & .tbAVC6_DisplayedCfmFilter.Text & "," & .tbAVC6_AoCfmFilter.Text & ",,," & .tbAVC6_DisplayedFaceOpenAreaFilter.Text & "," & .tbAVC6_AoFaceOpenAreaFilter.Text,
                    "doSet=" & .tbAVC6_doSetValue.Text & "," & .tbAVC6_doSetMinVolHighFvDevPercent.Text & "," & .tbAVC6_doSetMinVolHighFvTimeout.Text & "," & .tbAVC6_doSetReBeepIntervalMins.Text & "," & .tbAVC6_doSetReBeepExpMins.Text & "," & .tbAVC6_doSetSashClosedLedColor.Text,
                    "flshCnt=" & .tbAVC6_FlashCount.Text,
                    "eSn=" & .tbAVC6_ElecSerialNumber.Text}

                ' Records go out in array order, one line each. AVRLoadViewer matches by key, so
                ' this order can change without affecting what loads, apart from the version
                ' record's place at the top.
                For Each record As String In records
                    ' Removing every CR and LF keeps each record on one line. A box holding "Lab
                    ' A", a line break and "North" is written as "Lab ANorth", so its tail cannot
                    ' be read back as a separate key line. Commas and '=' in box text are not
                    ' removed, and they still shift fields on reload.
                    PrintSaveLine(1, record.Replace(vbCr, "").Replace(vbLf, ""))
                Next

                ' This line follows every setting record, and AVRLoadViewer finds none of its key
                ' texts in "flshWrite", so it is ignored on load.
                PrintSaveLine(1, "flshWrite=1")
            End With
        Finally
            ' A close that fails on text a failed write left is still reported, after
            ' CloseAfterFailedWrite releases file number 1.
            Try
                ' The close has its own Try so that a failure here can be routed to
                ' CloseAfterFailedWrite before it is reported.
                FileSystem.FileClose(1)
            Catch
                ' This runs only when FileClose(1) has thrown.
                CloseAfterFailedWrite(1)
                ' Throw with no operand rethrows the same exception with its original stack trace.
                ' If this Finally is running because writing already failed, the exception
                ' rethrown here replaces that earlier one for the caller.
                Throw
            End Try
        End Try

    End Sub
End Module
