Partial Module SaveAndLoadFunctions
#Region "Loading Methods and Functions"
    ''' <summary>
    ''' Loads the configuration file at UserFilePath into the viewer form and into the module-level
    ''' settings variables, one line at a time. Each line is matched by the keyword in its first
    ''' field. Values are copied as text, without conversion, except the sashDef dimensions shown on
    ''' the form. When a keyword appears on more than one line, the last line wins, because every
    ''' branch overwrites its fields.
    ''' </summary>
    Friend Sub AVCLoadViewer()
        ' Initial_Scan decides whether lines pass through Unscramble. Because it is local to this
        ' call, a scrambled file loaded earlier cannot make a plain file loaded later be
        ' unscrambled.
        Dim Initial_Scan As Boolean = False
        ' FirstPass keeps the format check open. For a plain file whose first line is
        ' "version,...", it turns False on that line while Initial_Scan stays False, so no line of
        ' that file is unscrambled.
        Dim FirstPass As Boolean = True
        ' Split builds a new array for every line, so fields from a longer earlier line never
        ' remain in SplitLine. A short line raises IndexOutOfRangeException instead of reading
        ' stale values.
        Dim SplitLine() As String
        ' File number 2 must not already be open elsewhere in the program, since FileOpen throws
        ' if the number is in use. The same number is used by every read below and by FileClose.
        FileOpen(2, UserFilePath, OpenMode.Input)
        ' FileOpen sits before the Try. If the open fails, the exception leaves the Sub before the
        ' Finally, so FileClose is not called for a file number that was never opened.
        Try
        ' These repeat the declarations' initial values, so each call starts in the same state.
        Initial_Scan = False
        FirstPass = True

        ' An empty file skips the loop entirely and leaves every field and variable as it was.
        While EOF(2) = False
            ' LineInput drops the line terminator, so the last field of each line carries no
            ' trailing newline.
            Dim LineText As String = LineInput(2)
            ' Format detection runs on the raw text, before any unscrambling. While no line has
            ' contained "version", each line without it sets Initial_Scan. The first line that
            ' does contain "version" clears FirstPass and ends the check. A plain-text file must
            ' therefore start with its version line; otherwise the whole file is treated as
            ' scrambled.
            If LineText.Contains("version") = False And FirstPass = True Then
                Initial_Scan = True
            ElseIf FirstPass = True Then
                ' This runs on the first line that holds "version" while FirstPass is still True.
                ' In a plain file that is line one, before Initial_Scan is ever set. In a
                ' scrambled file it may be a later raw line, or no line at all; then FirstPass
                ' stays True to the end and each line just sets Initial_Scan again.
                FirstPass = False
            End If
            ' Initial_Scan is never cleared once set, so either every line is unscrambled or none
            ' is. The first line is included, and so is a later line that holds "version".
            If Initial_Scan = True Then LineText = Unscramble(LineText)
            ' Commas and equals signs are treated alike, so "cpuId=1234" and "cpuId,1234" both
            ' give {"cpuId", "1234"}. A value that itself contains a comma or an equals sign
            ' shifts every later field by one. A blank line gives a single empty field, which
            ' matches no branch below.
            SplitLine = LineText.Split(","c, "="c)
            ' The With expression is evaluated once per line. Every ".tb" assignment below writes
            ' to the text boxes of that same form object, and the module-level variables are
            ' written alongside them.
            With frmAVCViewer
                ' Fields are copied one at a time, so a line shorter than its branch expects still
                ' updates every field before the first missing index. Only the remainder of that
                ' line is dropped by the Catch below.
                Try
                    ' Keys are found with a case-sensitive substring test on the first field, and
                    ' the first matching branch wins. Order matters where one key contains
                    ' another: "cavSetName" must stay ahead of "cavSet", and both must stay ahead
                    ' of "avSet". Otherwise those lines would be taken by the shorter key.
                    If SplitLine(0).Contains("version") Then
                        ' A version line needs at least four fields: the key, the board version,
                        ' the compile date and the display version.
                        .tbAVC6_TransmitterVersion.Text = SplitLine(1)
                        ' Nearly every branch writes each field twice, first to a form text box
                        ' and then to a module-level variable. If the field index is missing, the
                        ' box assignment throws first, so neither the box nor the variable for
                        ' that field changes.
                        Factory_BoardVersion = SplitLine(1)
                        ' For "version,X,Y,Z" fields 1 to 3 are X, Y and Z. A compile date
                        ' containing a comma splits into two fields, so the display version box
                        ' would receive the second half of the date.
                        .tbAVC6_CompileDate.Text = SplitLine(2)
                        Factory_CompileDate = SplitLine(2)
                        .tbAVC6_DisplayVersion.Text = SplitLine(3)
                        Factory_DisplayVersion = SplitLine(3)
                    ElseIf SplitLine(0).Contains("cpuId") Then
                        ' Field 0 is matched by substring, so any longer key that contains "cpuId"
                        ' is also taken here. The line needs two fields: "cpuId" alone with no
                        ' value throws at index 1 and changes nothing.
                        .tbAVC6_CpuIdNumber.Text = SplitLine(1)
                        Factory_CpuIdNumber = SplitLine(1)
                    ElseIf SplitLine(0).Contains("cpuType") Then
                        ' Needs two fields. "cpuId" and "cpuType" share the prefix "cpu", but
                        ' neither key contains the other, so the order of these two branches does
                        ' not matter.
                        .tbAVC6_CpuType.Text = SplitLine(1)
                        Factory_CpuPassword = SplitLine(1)
                    ElseIf SplitLine(0).Contains("bleConfig1") Then
                        ' A bleConfig1 line needs six fields, indices 0 through 5.
                        .tbAVC6_BTTagNumber.Text = SplitLine(1)
                        Factory_BTTagNumber = SplitLine(1)

                        ' For a line "bleConfig1,7,1" only the tag number and the enabled flag
                        ' change. The read of index 3 throws and leaves the configured flag and
                        ' both timeouts as they were.
                        .tbAVC6_bleEnabled.Text = SplitLine(2)
                        Factory_bleEnabled = SplitLine(2)

                        .tbAVC6_bleConfigured.Text = SplitLine(3)
                        Factory_bleConfigured = SplitLine(3)

                        .tbAVC6_bleRequestsTimeout.Text = SplitLine(4)
                        Factory_bleRequestsTimeout = SplitLine(4)

                        .tbAVC6_resetBluetoothTimeout.Text = SplitLine(5)
                        Factory_resetBluetoothTimeout = SplitLine(5)

                    ElseIf SplitLine(0).Contains("baPoll") Or SplitLine(0).Contains("macAddr") Then
                        ' Two keys share this branch, so a "baPoll" line and a "macAddr" line
                        ' write the same box and variable, and whichever comes later in the file
                        ' wins. Or evaluates both tests, which does not change the result.
                        .tbAVC6_macAddress.Text = SplitLine(1)
                        Factory_macAddress = SplitLine(1)
                    ElseIf SplitLine(0).Contains("AimAccunetId") Then
                        ' Needs two fields. The test is case-sensitive, so a key spelled
                        ' "aimAccunetId" with a lowercase first letter matches none of the
                        ' branches and is ignored without error.
                        .tbAVC6_AccuNetId.Text = SplitLine(1)
                        Factory_AccunNetId = SplitLine(1)
                    ElseIf SplitLine(0).Contains("cavSetName") Then
                        ' The string index is compared against Integer case values, so the
                        ' comparison is numeric. "0" and " 0" both select case 0, and an index
                        ' outside 0 to 3 is ignored. An index that is not a number raises
                        ' InvalidCastException, which the Catch below does not handle.
                        Select Case SplitLine(1)
                            ' Name indices in the file run from 0 to 3, while the text box names
                            ' run from 1 to 4.
                            Case 0
                                ' A cavSetName line needs three fields. For example
                                ' "cavSetName,2,North" selects case 2 and fills the third name box
                                ' and AVC6_cavSetName2. Only field 2 is read, so a name containing
                                ' a comma or "=" keeps just the text before it.
                                .tbAVC6_cavSetName1.Text = SplitLine(2)
                                AVC6_cavSetName0 = SplitLine(2)
                            Case 1
                                .tbAVC6_cavSetName2.Text = SplitLine(2)
                                AVC6_cavSetName1 = SplitLine(2)
                            Case 2
                                .tbAVC6_cavSetName3.Text = SplitLine(2)
                                AVC6_cavSetName2 = SplitLine(2)
                            Case 3
                                .tbAVC6_cavSetName4.Text = SplitLine(2)
                                AVC6_cavSetName3 = SplitLine(2)
                        End Select
                    ElseIf SplitLine(0).Contains("tagString") Then
                        ' Needs two fields. A tag string containing a comma or an equals sign
                        ' keeps only the part before it, because only field 1 is read and the rest
                        ' of the line is ignored without error.
                        .tbAVC6_DevTagString.Text = SplitLine(1)
                        Factory_DevTagString = SplitLine(1)
                    ElseIf SplitLine(0).Contains("modelString") Then
                        ' Same two-field rule as the tag string: a model string is cut at its
                        ' first comma or "=".
                        .tbAVC6_DevModelString.Text = SplitLine(1)
                        Factory_DevModelString = SplitLine(1)
                    ElseIf SplitLine(0).Contains("mfrDate") Then
                        ' Kept as the text written in the file, with no date parsing, so any date
                        ' format in field 1 reaches the box as it is, apart from being cut at a
                        ' comma or "=".
                        .tbAVC6_DevMfrDate.Text = SplitLine(1)
                        Factory_DevMfrDate = SplitLine(1)
                    ElseIf SplitLine(0).Contains("bacDevId") Then
                        ' "bacDevId" is tested before "bacBaud" further down. The two keys share
                        ' only "bac", so either order would route both lines the same way.
                        .tbAVC6_BACnetDeviceId.Text = SplitLine(1)
                        Factory_BACnetDeviceId = SplitLine(1)
                    ElseIf SplitLine(0).Contains("eSn") Then
                        ' "eSn" is a short key: any key containing it that reaches this point is
                        ' taken here. A new key that holds "eSn" inside it must be tested above
                        ' this branch to get its own handling.
                        .tbAVC6_ElecSerialNumber.Text = SplitLine(1)
                        Factory_eSn = SplitLine(1)
                    ElseIf SplitLine(0).Contains("actCh") Then
                        ' Needs two fields. "actCh" shares only "act" with "actLimit" and "actOvr"
                        ' below, so this branch does not capture those keys.
                        .tbAVC6_ActiveChannels.Text = SplitLine(1)
                        Factory_ActiveChannels = SplitLine(1)

                    ElseIf SplitLine(0).Contains("aiScale") Then
                        ' The channel is compared as a string against literal cases, so the
                        ' surrounding spaces are trimmed first; " 1" would otherwise match
                        ' nothing.
                        SplitLine(1) = SplitLine(1).Trim
                        ' An aiScale line needs 19 fields, indices 0 through 18. A channel other
                        ' than 1 to 4 leaves every aiScale field unchanged.
                        Select Case SplitLine(1)
                            ' "aiScale= 3,..." gives field 1 as " 3", which the Trim turns into
                            ' "3", so case 3 is chosen. A value such as "01" stays "01" and
                            ' matches no case, because the comparison is on text and not on
                            ' number.
                            Case "1"
                                ' Fields 2 to 18 map to the same seventeen settings in every
                                ' channel case, in the same order. A change to the field layout
                                ' must therefore be made in all four cases.
                                .tbAVC6_aiScale1_FullScaleInput.Text = SplitLine(2)
                                AVC6_aiScale1_FullScaleInput = SplitLine(2)

                                .tbAVC6_aiScale1_Vref.Text = SplitLine(3)
                                AVC6_aiScale1_Vref = SplitLine(3)

                                .tbAVC6_aiScale1_PrimaryCal1x.Text = SplitLine(4)
                                AVC6_aiScale1_PrimaryCal1x = SplitLine(4)

                                .tbAVC6_aiScale1_PrimaryCal1y.Text = SplitLine(5)
                                AVC6_aiScale1_PrimaryCal1y = SplitLine(5)

                                .tbAVC6_aiScale1_PrimaryCal2x.Text = SplitLine(6)
                                AVC6_aiScale1_PrimaryCal2x = SplitLine(6)

                                .tbAVC6_aiScale1_PrimaryCal2y.Text = SplitLine(7)
                                AVC6_aiScale1_PrimaryCal2y = SplitLine(7)

                                ' Field 8 holds the type and fields 9 to 12 the four TypeP values.
                                ' Each is copied as text, whatever the value of the type.
                                .tbAVC6_aiScale1_Type.Text = SplitLine(8)
                                AVC6_aiScale1_Type = SplitLine(8)

                                .tbAVC6_aiScale1_TypeP1.Text = SplitLine(9)
                                AVC6_aiScale1_TypeP1 = SplitLine(9)

                                .tbAVC6_aiScale1_TypeP2.Text = SplitLine(10)
                                AVC6_aiScale1_TypeP2 = SplitLine(10)

                                .tbAVC6_aiScale1_TypeP3.Text = SplitLine(11)
                                AVC6_aiScale1_TypeP3 = SplitLine(11)

                                .tbAVC6_aiScale1_TypeP4.Text = SplitLine(12)
                                AVC6_aiScale1_TypeP4 = SplitLine(12)

                                ' The secondary calibration pairs in fields 13 to 16 follow the
                                ' same x, y, x, y order as the primary pairs in fields 4 to 7.
                                .tbAVC6_aiScale1_SecondaryCal1x.Text = SplitLine(13)
                                AVC6_aiScale1_SecondaryCal1x = SplitLine(13)

                                .tbAVC6_aiScale1_SecondaryCal1y.Text = SplitLine(14)
                                AVC6_aiScale1_SecondaryCal1y = SplitLine(14)

                                .tbAVC6_aiScale1_SecondaryCal2x.Text = SplitLine(15)
                                AVC6_aiScale1_SecondaryCal2x = SplitLine(15)

                                .tbAVC6_aiScale1_SecondaryCal2y.Text = SplitLine(16)
                                AVC6_aiScale1_SecondaryCal2y = SplitLine(16)

                                ' Min and max input come last, at fields 17 and 18, so a line cut
                                ' short loses them first. With eighteen fields the minimum changes
                                ' and the maximum does not; both change only when all nineteen
                                ' fields are present.
                                .tbAVC6_aiScale1_MinInput.Text = SplitLine(17)
                                AVC6_aiScale1_MinInput = SplitLine(17)

                                .tbAVC6_aiScale1_MaxInput.Text = SplitLine(18)
                                AVC6_aiScale1_MaxInput = SplitLine(18)
                            Case "2"
                                ' A channel 2 line with only ten fields fills FullScaleInput
                                ' through TypeP1 (fields 2 to 9). The read of field 10 then
                                ' throws, so TypeP2 and every later channel 2 value keep their
                                ' previous text.
                                .tbAVC6_aiScale2_FullScaleInput.Text = SplitLine(2)
                                AVC6_aiScale2_FullScaleInput = SplitLine(2)

                                .tbAVC6_aiScale2_Vref.Text = SplitLine(3)
                                AVC6_aiScale2_Vref = SplitLine(3)

                                .tbAVC6_aiScale2_PrimaryCal1x.Text = SplitLine(4)
                                AVC6_aiScale2_PrimaryCal1x = SplitLine(4)

                                .tbAVC6_aiScale2_PrimaryCal1y.Text = SplitLine(5)
                                AVC6_aiScale2_PrimaryCal1y = SplitLine(5)

                                .tbAVC6_aiScale2_PrimaryCal2x.Text = SplitLine(6)
                                AVC6_aiScale2_PrimaryCal2x = SplitLine(6)

                                .tbAVC6_aiScale2_PrimaryCal2y.Text = SplitLine(7)
                                AVC6_aiScale2_PrimaryCal2y = SplitLine(7)

                                .tbAVC6_aiScale2_Type.Text = SplitLine(8)
                                AVC6_aiScale2_Type = SplitLine(8)

                                .tbAVC6_aiScale2_TypeP1.Text = SplitLine(9)
                                AVC6_aiScale2_TypeP1 = SplitLine(9)

                                .tbAVC6_aiScale2_TypeP2.Text = SplitLine(10)
                                AVC6_aiScale2_TypeP2 = SplitLine(10)

                                .tbAVC6_aiScale2_TypeP3.Text = SplitLine(11)
                                AVC6_aiScale2_TypeP3 = SplitLine(11)

                                .tbAVC6_aiScale2_TypeP4.Text = SplitLine(12)
                                AVC6_aiScale2_TypeP4 = SplitLine(12)

                                .tbAVC6_aiScale2_SecondaryCal1x.Text = SplitLine(13)
                                AVC6_aiScale2_SecondaryCal1x = SplitLine(13)

                                .tbAVC6_aiScale2_SecondaryCal1y.Text = SplitLine(14)
                                AVC6_aiScale2_SecondaryCal1y = SplitLine(14)

                                .tbAVC6_aiScale2_SecondaryCal2x.Text = SplitLine(15)
                                AVC6_aiScale2_SecondaryCal2x = SplitLine(15)

                                .tbAVC6_aiScale2_SecondaryCal2y.Text = SplitLine(16)
                                AVC6_aiScale2_SecondaryCal2y = SplitLine(16)

                                .tbAVC6_aiScale2_MinInput.Text = SplitLine(17)
                                AVC6_aiScale2_MinInput = SplitLine(17)

                                .tbAVC6_aiScale2_MaxInput.Text = SplitLine(18)
                                AVC6_aiScale2_MaxInput = SplitLine(18)
                            Case "3"
                                ' Channels 3 and 4 repeat the channel 1 mapping with their own
                                ' boxes and variables. A line for channel 3 leaves the other three
                                ' channels untouched.
                                .tbAVC6_aiScale3_FullScaleInput.Text = SplitLine(2)
                                AVC6_aiScale3_FullScaleInput = SplitLine(2)

                                .tbAVC6_aiScale3_Vref.Text = SplitLine(3)
                                AVC6_aiScale3_Vref = SplitLine(3)

                                .tbAVC6_aiScale3_PrimaryCal1x.Text = SplitLine(4)
                                AVC6_aiScale3_PrimaryCal1x = SplitLine(4)

                                .tbAVC6_aiScale3_PrimaryCal1y.Text = SplitLine(5)
                                AVC6_aiScale3_PrimaryCal1y = SplitLine(5)

                                .tbAVC6_aiScale3_PrimaryCal2x.Text = SplitLine(6)
                                AVC6_aiScale3_PrimaryCal2x = SplitLine(6)

                                .tbAVC6_aiScale3_PrimaryCal2y.Text = SplitLine(7)
                                AVC6_aiScale3_PrimaryCal2y = SplitLine(7)

                                .tbAVC6_aiScale3_Type.Text = SplitLine(8)
                                AVC6_aiScale3_Type = SplitLine(8)

                                .tbAVC6_aiScale3_TypeP1.Text = SplitLine(9)
                                AVC6_aiScale3_TypeP1 = SplitLine(9)

                                .tbAVC6_aiScale3_TypeP2.Text = SplitLine(10)
                                AVC6_aiScale3_TypeP2 = SplitLine(10)

                                .tbAVC6_aiScale3_TypeP3.Text = SplitLine(11)
                                AVC6_aiScale3_TypeP3 = SplitLine(11)

                                .tbAVC6_aiScale3_TypeP4.Text = SplitLine(12)
                                AVC6_aiScale3_TypeP4 = SplitLine(12)

                                .tbAVC6_aiScale3_SecondaryCal1x.Text = SplitLine(13)
                                AVC6_aiScale3_SecondaryCal1x = SplitLine(13)

                                .tbAVC6_aiScale3_SecondaryCal1y.Text = SplitLine(14)
                                AVC6_aiScale3_SecondaryCal1y = SplitLine(14)

                                .tbAVC6_aiScale3_SecondaryCal2x.Text = SplitLine(15)
                                AVC6_aiScale3_SecondaryCal2x = SplitLine(15)

                                .tbAVC6_aiScale3_SecondaryCal2y.Text = SplitLine(16)
                                AVC6_aiScale3_SecondaryCal2y = SplitLine(16)

                                .tbAVC6_aiScale3_MinInput.Text = SplitLine(17)
                                AVC6_aiScale3_MinInput = SplitLine(17)

                                .tbAVC6_aiScale3_MaxInput.Text = SplitLine(18)
                                AVC6_aiScale3_MaxInput = SplitLine(18)
                            Case "4"
                                ' Filling all four channels takes four aiScale lines, one per
                                ' channel number. Each line updates only the channel named in its
                                ' field 1.
                                .tbAVC6_aiScale4_FullScaleInput.Text = SplitLine(2)
                                AVC6_aiScale4_FullScaleInput = SplitLine(2)

                                .tbAVC6_aiScale4_Vref.Text = SplitLine(3)
                                AVC6_aiScale4_Vref = SplitLine(3)

                                .tbAVC6_aiScale4_PrimaryCal1x.Text = SplitLine(4)
                                AVC6_aiScale4_PrimaryCal1x = SplitLine(4)

                                .tbAVC6_aiScale4_PrimaryCal1y.Text = SplitLine(5)
                                AVC6_aiScale4_PrimaryCal1y = SplitLine(5)

                                .tbAVC6_aiScale4_PrimaryCal2x.Text = SplitLine(6)
                                AVC6_aiScale4_PrimaryCal2x = SplitLine(6)

                                .tbAVC6_aiScale4_PrimaryCal2y.Text = SplitLine(7)
                                AVC6_aiScale4_PrimaryCal2y = SplitLine(7)

                                .tbAVC6_aiScale4_Type.Text = SplitLine(8)
                                AVC6_aiScale4_Type = SplitLine(8)

                                .tbAVC6_aiScale4_TypeP1.Text = SplitLine(9)
                                AVC6_aiScale4_TypeP1 = SplitLine(9)

                                .tbAVC6_aiScale4_TypeP2.Text = SplitLine(10)
                                AVC6_aiScale4_TypeP2 = SplitLine(10)

                                .tbAVC6_aiScale4_TypeP3.Text = SplitLine(11)
                                AVC6_aiScale4_TypeP3 = SplitLine(11)

                                .tbAVC6_aiScale4_TypeP4.Text = SplitLine(12)
                                AVC6_aiScale4_TypeP4 = SplitLine(12)

                                .tbAVC6_aiScale4_SecondaryCal1x.Text = SplitLine(13)
                                AVC6_aiScale4_SecondaryCal1x = SplitLine(13)

                                .tbAVC6_aiScale4_SecondaryCal1y.Text = SplitLine(14)
                                AVC6_aiScale4_SecondaryCal1y = SplitLine(14)

                                .tbAVC6_aiScale4_SecondaryCal2x.Text = SplitLine(15)
                                AVC6_aiScale4_SecondaryCal2x = SplitLine(15)

                                .tbAVC6_aiScale4_SecondaryCal2y.Text = SplitLine(16)
                                AVC6_aiScale4_SecondaryCal2y = SplitLine(16)

                                .tbAVC6_aiScale4_MinInput.Text = SplitLine(17)
                                AVC6_aiScale4_MinInput = SplitLine(17)

                                .tbAVC6_aiScale4_MaxInput.Text = SplitLine(18)
                                AVC6_aiScale4_MaxInput = SplitLine(18)
                        End Select
                    ElseIf SplitLine(0).Contains("aoScale") Then
                        ' Trimmed for the same reason as the aiScale channel. The trimmed channel
                        ' number is also what the first box and variable of each case receive.
                        SplitLine(1) = SplitLine(1).Trim
                        ' An aoScale line needs nine fields, indices 0 through 8. Channels other
                        ' than 1 to 4 are ignored.
                        Select Case SplitLine(1)
                            Case "1"
                                ' This box shows the channel number itself, which is taken from
                                ' field 1.
                                .tbAVC6_aoScale1.Text = SplitLine(1)
                                AVC6_aoScale1 = SplitLine(1)

                                ' Field 2 is the full-scale output and fields 3 to 6 are two
                                ' calibration points in x, y order, followed by the minimum and
                                ' maximum output in fields 7 and 8.
                                .tbAVC6_aoScale1FullScaleOutput.Text = SplitLine(2)
                                AVC6_aoScale1FullScaleOutput = SplitLine(2)

                                .tbAVC6_aoScale1Cal1x.Text = SplitLine(3)
                                AVC6_aoScale1Cal1x = SplitLine(3)

                                .tbAVC6_aoScale1Cal1y.Text = SplitLine(4)
                                AVC6_aoScale1Cal1y = SplitLine(4)

                                .tbAVC6_aoScale1Cal2x.Text = SplitLine(5)
                                AVC6_aoScale1Cal2x = SplitLine(5)

                                .tbAVC6_aoScale1Cal2y.Text = SplitLine(6)
                                AVC6_aoScale1Cal2y = SplitLine(6)

                                .tbAVC6_aoScale1MinOutput.Text = SplitLine(7)
                                AVC6_aoScale1MinOutput = SplitLine(7)

                                .tbAVC6_aoScale1MaxOutput.Text = SplitLine(8)
                                AVC6_aoScale1Maxoutput = SplitLine(8)
                            Case "2"
                                ' "aoScale,2,10,0,0,10,100,0,10" stores "2" as the channel, "10"
                                ' as full scale, calibration points (0,0) and (10,100), and an
                                ' output range of 0 to 10 for channel 2.
                                .tbAVC6_aoScale2.Text = SplitLine(1)
                                AVC6_aoScale2 = SplitLine(1)

                                .tbAVC6_aoScale2FullScaleOutput.Text = SplitLine(2)
                                AVC6_aoScale2FullScaleOutput = SplitLine(2)

                                .tbAVC6_aoScale2Cal1x.Text = SplitLine(3)
                                AVC6_aoScale2Cal1x = SplitLine(3)

                                .tbAVC6_aoScale2Cal1y.Text = SplitLine(4)
                                AVC6_aoScale2Cal1y = SplitLine(4)

                                .tbAVC6_aoScale2Cal2x.Text = SplitLine(5)
                                AVC6_aoScale2Cal2x = SplitLine(5)

                                .tbAVC6_aoScale2Cal2y.Text = SplitLine(6)
                                AVC6_aoScale2Cal2y = SplitLine(6)

                                .tbAVC6_aoScale2MinOutput.Text = SplitLine(7)
                                AVC6_aoScale2MinOutput = SplitLine(7)

                                .tbAVC6_aoScale2MaxOutput.Text = SplitLine(8)
                                AVC6_aoScale2Maxoutput = SplitLine(8)
                            Case "3"
                                ' Channels 3 and 4 mirror channels 1 and 2. Each line updates one
                                ' channel only, chosen by its trimmed field 1.
                                .tbAVC6_aoScale3.Text = SplitLine(1)
                                AVC6_aoScale3 = SplitLine(1)

                                .tbAVC6_aoScale3FullScaleOutput.Text = SplitLine(2)
                                AVC6_aoScale3FullScaleOutput = SplitLine(2)

                                .tbAVC6_aoScale3Cal1x.Text = SplitLine(3)
                                AVC6_aoScale3Cal1x = SplitLine(3)

                                .tbAVC6_aoScale3Cal1y.Text = SplitLine(4)
                                AVC6_aoScale3Cal1y = SplitLine(4)

                                .tbAVC6_aoScale3Cal2x.Text = SplitLine(5)
                                AVC6_aoScale3Cal2x = SplitLine(5)

                                .tbAVC6_aoScale3Cal2y.Text = SplitLine(6)
                                AVC6_aoScale3Cal2y = SplitLine(6)

                                .tbAVC6_aoScale3MinOutput.Text = SplitLine(7)
                                AVC6_aoScale3MinOutput = SplitLine(7)

                                .tbAVC6_aoScale3MaxOutput.Text = SplitLine(8)
                                AVC6_aoScale3Maxoutput = SplitLine(8)
                            Case "4"
                                .tbAVC6_aoScale4.Text = SplitLine(1)
                                AVC6_aoScale4 = SplitLine(1)

                                .tbAVC6_aoScale4FullScaleOutput.Text = SplitLine(2)
                                AVC6_aoScale4FullScaleOutput = SplitLine(2)

                                .tbAVC6_aoScale4Cal1x.Text = SplitLine(3)
                                AVC6_aoScale4Cal1x = SplitLine(3)

                                .tbAVC6_aoScale4Cal1y.Text = SplitLine(4)
                                AVC6_aoScale4Cal1y = SplitLine(4)

                                .tbAVC6_aoScale4Cal2x.Text = SplitLine(5)
                                AVC6_aoScale4Cal2x = SplitLine(5)

                                .tbAVC6_aoScale4Cal2y.Text = SplitLine(6)
                                AVC6_aoScale4Cal2y = SplitLine(6)

                                .tbAVC6_aoScale4MinOutput.Text = SplitLine(7)
                                AVC6_aoScale4MinOutput = SplitLine(7)

                                .tbAVC6_aoScale4MaxOutput.Text = SplitLine(8)
                                AVC6_aoScale4Maxoutput = SplitLine(8)
                        End Select
                    ElseIf SplitLine(0).Contains("aoCfg") Then
                        ' Same string match on a trimmed channel. An aoCfg line needs five fields,
                        ' and only channels 1 to 4 are recognised.
                        SplitLine(1) = SplitLine(1).Trim
                        Select Case SplitLine(1)
                            Case "1"
                                ' As in the aoScale cases, the first box and variable hold the
                                ' trimmed channel number itself. For "aoCfg,1,U,M,S" the units are
                                ' "U", the mode "M" and the user setting "S".
                                .tbAVC6_AoCfg1.Text = SplitLine(1)
                                AVC6_AoCfg1 = SplitLine(1)

                                .tbAVC6_AoCfg1Units.Text = SplitLine(2)
                                AVC6_AoCfg1Units = SplitLine(2)

                                .tbAVC6_AoCfg1Mode.Text = SplitLine(3)
                                AVC6_AoCfg1Mode = SplitLine(3)

                                .tbAVC6_AoCfg1UserSetting.Text = SplitLine(4)
                                AVC6_AoCfg1UserSetting = SplitLine(4)
                            Case "2"
                                .tbAVC6_AoCfg2.Text = SplitLine(1)
                                AVC6_AoCfg2 = SplitLine(1)

                                .tbAVC6_AoCfg2Units.Text = SplitLine(2)
                                AVC6_AoCfg2Units = SplitLine(2)

                                .tbAVC6_AoCfg2Mode.Text = SplitLine(3)
                                AVC6_AoCfg2Mode = SplitLine(3)

                                .tbAVC6_AoCfg2UserSetting.Text = SplitLine(4)
                                AVC6_AoCfg2UserSetting = SplitLine(4)
                            Case "3"
                                .tbAVC6_AoCfg3.Text = SplitLine(1)
                                AVC6_AoCfg3 = SplitLine(1)

                                .tbAVC6_AoCfg3Units.Text = SplitLine(2)
                                AVC6_AoCfg3Units = SplitLine(2)

                                .tbAVC6_AoCfg3Mode.Text = SplitLine(3)
                                AVC6_AoCfg3Mode = SplitLine(3)

                                .tbAVC6_AoCfg3UserSetting.Text = SplitLine(4)
                                AVC6_AoCfg3UserSetting = SplitLine(4)
                            Case "4"
                                .tbAVC6_AoCfg4.Text = SplitLine(1)
                                AVC6_AoCfg4 = SplitLine(1)

                                .tbAVC6_AoCfg4Units.Text = SplitLine(2)
                                AVC6_AoCfg4Units = SplitLine(2)

                                .tbAVC6_AoCfg4Mode.Text = SplitLine(3)
                                AVC6_AoCfg4Mode = SplitLine(3)

                                .tbAVC6_AoCfg4UserSetting.Text = SplitLine(4)
                                AVC6_AoCfg4UserSetting = SplitLine(4)
                        End Select
                    ElseIf SplitLine(0).Contains("diCfg") Then
                        ' Digital input channels here are numbered from 0, and only "0" and "1"
                        ' are recognised. Each case reads fields 2 through 5, so the line needs
                        ' six fields.
                        SplitLine(1) = SplitLine(1).Trim
                        Select Case SplitLine(1)
                            Case "0"
                                ' A channel of "2" or higher matches neither case, so the file can
                                ' load settings for only two digital inputs, numbered 0 and 1.
                                .tbAVC6_diCfg0ActiveInactiveDelay.Text = SplitLine(2)
                                AVC6_diCfg0ActiveInactiveDelay = SplitLine(2)

                                .tbAVC6_diCfg0InactiveActiveDelay.Text = SplitLine(3)
                                AVC6_diCfg0InactiveActiveDelay = SplitLine(3)

                                .tbAVC6_diCfg0Enable.Text = SplitLine(4)
                                AVC6_diCfg0Enable = SplitLine(4)

                                .tbAVC6_diCfg0LcdMessage.Text = SplitLine(5)
                                AVC6_diCfg0LcdMessage = SplitLine(5)
                            Case "1"
                                ' "diCfg, 1,5,10,1,Door open" trims " 1" to "1" and stores
                                ' active-to-inactive delay "5", inactive-to-active delay "10",
                                ' enable "1" and LCD message "Door open". A message containing a
                                ' comma keeps only the text before the comma.
                                .tbAVC6_diCfg1ActiveInactiveDelay.Text = SplitLine(2)
                                AVC6_diCfg1ActiveInactiveDelay = SplitLine(2)

                                .tbAVC6_diCfg1InactiveActiveDelay.Text = SplitLine(3)
                                AVC6_diCfg1InactiveActiveDelay = SplitLine(3)

                                .tbAVC6_diCfg1Enable.Text = SplitLine(4)
                                AVC6_diCfg1Enable = SplitLine(4)

                                .tbAVC6_diCfg1LcdMessage.Text = SplitLine(5)
                                AVC6_diCfg1LcdMessage = SplitLine(5)
                        End Select
                    ElseIf SplitLine(0).Contains("cavSet") Then
                        ' A cavSet line needs five fields and fills all four set values from one
                        ' line. cavSetName lines, by contrast, carry one indexed name per line.
                        .tbAVC6_cavSet1.Text = SplitLine(1)
                        AVC6_cavSet1 = SplitLine(1)

                        .tbAVC6_cavSet2.Text = SplitLine(2)
                        AVC6_cavSet2 = SplitLine(2)

                        .tbAVC6_cavSet3.Text = SplitLine(3)
                        AVC6_cavSet3 = SplitLine(3)

                        .tbAVC6_cavSet4.Text = SplitLine(4)
                        AVC6_cavSet4 = SplitLine(4)
                    ElseIf SplitLine(0).Contains("doKiCal") Then
                        ' doKiCal and doKpCal share one layout: low Dp, low integral, high Dp,
                        ' high integral and filter in fields 1 to 5, so each line needs six
                        ' fields.
                        .tbAVC6_KiCalLowDp.Text = SplitLine(1)
                        AVC6_KiCalLowDp = SplitLine(1)

                        .tbAVC6_KiCalLowIntegral.Text = SplitLine(2)
                        AVC6_KiCalLowIntegral = SplitLine(2)

                        .tbAVC6_KiCalHighDp.Text = SplitLine(3)
                        AVC6_KiCalHighDp = SplitLine(3)

                        .tbAVC6_KiCalHighIntegral.Text = SplitLine(4)
                        AVC6_KiCalHighIntegral = SplitLine(4)

                        .tbAVC6_KiCalFilter.Text = SplitLine(5)
                        AVC6_KiCalFilter = SplitLine(5)
                    ElseIf SplitLine(0).Contains("doKpCal") Then
                        ' Same six-field layout as doKiCal, stored in the Kp boxes and variables.
                        .tbAVC6_KpCalLowDp.Text = SplitLine(1)
                        AVC6_KpCalLowDp = SplitLine(1)

                        .tbAVC6_KpCalLowIntegral.Text = SplitLine(2)
                        AVC6_KpCalLowIntegral = SplitLine(2)

                        .tbAVC6_KpCalHighDp.Text = SplitLine(3)
                        AVC6_KpCalHighDp = SplitLine(3)

                        .tbAVC6_KpCalHighIntegral.Text = SplitLine(4)
                        AVC6_KpCalHighIntegral = SplitLine(4)

                        .tbAVC6_KpCalFilter.Text = SplitLine(5)
                        AVC6_KpCalFilter = SplitLine(5)
                    ElseIf SplitLine(0).Contains("doSet") Then
                        ' A doSet line needs seven fields. The sash-closed LED colour in field 6
                        ' is copied as text, so its format is whatever the file holds.
                        .tbAVC6_doSetValue.Text = SplitLine(1)
                        AVC6_doSetValue = SplitLine(1)

                        .tbAVC6_doSetMinVolHighFvDevPercent.Text = SplitLine(2)
                        AVC6_doSetMinVolHighFvDevPercent = SplitLine(2)

                        .tbAVC6_doSetMinVolHighFvTimeout.Text = SplitLine(3)
                        AVC6_doSetMinVolHighFvTimeout = SplitLine(3)

                        .tbAVC6_doSetReBeepIntervalMins.Text = SplitLine(4)
                        AVC6_doSetReBeepIntervalMins = SplitLine(4)

                        .tbAVC6_doSetReBeepExpMins.Text = SplitLine(5)
                        AVC6_doSetReBeepExpMins = SplitLine(5)

                        .tbAVC6_doSetSashClosedLedColor.Text = SplitLine(6)
                        AVC6_doSetSashClosedLedColor = SplitLine(6)
                    ElseIf SplitLine(0).Contains("vavCfg") Then
                        ' vavCfg lines are keyed twice: first by channel "0" to "3" in field 1,
                        ' then by a sub-keyword in field 2. For example "vavCfg=2,set,500,100,900"
                        ' fills channel 2's setpoint, minimum volume and maximum volume.
                        SplitLine(1) = SplitLine(1).Trim
                        Select Case SplitLine(1)
                            Case "0"
                                ' The sub-keyword is trimmed and compared exactly. It is
                                ' case-sensitive: "set", "cfmalrm", "cfmdev", "fvalrm", "fvdev"
                                ' and "sashalrm" are recognised, and any other value is ignored.
                                SplitLine(2) = SplitLine(2).Trim
                                Select Case SplitLine(2)
                                    Case "set"
                                        ' "vavCfg,0,set,500" sets only the setpoint. The read of
                                        ' field 4 throws, so the minimum and maximum volume for
                                        ' channel 0 keep their old values. Fields beyond 5 on a
                                        ' set line are ignored.
                                        .tbAVC6_vavCfg0Setpoint.Text = SplitLine(3)
                                        AVC6_vavCfg0Setpoint = SplitLine(3)

                                        .tbAVC6_vavCfg0CfmMinVol.Text = SplitLine(4)
                                        AVC6_vavCfg0CfmMinVol = SplitLine(4)

                                        .tbAVC6_vavCfg0CfmMaxVol.Text = SplitLine(5)
                                        AVC6_vavCfg0CfmMaxVol = SplitLine(5)
                                    ' The alarm sub-keywords use fields 3 through 7, so those
                                    ' lines need eight fields. The "set" case needs six.
                                    Case "cfmalrm"
                                        ' In every alarm sub-keyword, fields 3 to 7 are in-delay,
                                        ' out-delay, lower limit, upper limit and enable, in that
                                        ' order. The cfmAlrm and devAlrm lines further down put
                                        ' the out-delay first.
                                        .tbAVC6_vavCfg0CfmAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg0CfmAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg0CfmAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg0CfmAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg0CfmAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg0CfmAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg0CfmAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg0CfmAlarmEnable = SplitLine(7)
                                    Case "cfmdev"
                                        ' cfmdev uses the same five-value alarm layout as cfmalrm
                                        ' but writes the deviation boxes and variables.
                                        .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg0CfmDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg0CfmDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg0CfmDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg0CfmDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg0CfmDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg0CfmDevAlarmEnable = SplitLine(7)
                                    Case "fvalrm"
                                        ' fvalrm and fvdev below follow the same five-value
                                        ' layout, written to the face-velocity alarm and
                                        ' face-velocity deviation fields of channel 0.
                                        .tbAVC6_vavCfg0FvAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg0FvAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg0FvAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg0FvAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg0FvAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg0FvAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg0FvAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg0FvAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg0FvAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg0FvAlarmEnable = SplitLine(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg0FvDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg0FvDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg0FvDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg0FvDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg0FvDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg0FvDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg0FvDevAlarmEnable = SplitLine(7)
                                    ' Only sashalrm also carries the relay-inverted flag in field
                                    ' 8, so this line needs nine fields.
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg0SashPositionAlarmIndelay = SplitLine(3)

                                        .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg0SashPositionAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg0SashPositionAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg0SashPositionAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg0SashPositionAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg0SashPositinAlarmEnable = SplitLine(7)

                                        ' A sashalrm line with exactly eight fields updates the
                                        ' five alarm values and then throws here, leaving the
                                        ' relay-inverted setting unchanged.
                                        .tbAVC6_vavCfg0RelayInverted.Text = SplitLine(8)
                                        AVC6_vavCfg0RelayInverted = SplitLine(8)
                                End Select
                            ' Channels 1, 2 and 3 repeat the channel 0 handling, including the
                            ' Trim of field 2, each with its own boxes and variables.
                            Case "1"
                                ' A line with only two fields, such as "vavCfg,1", throws here
                                ' before any assignment and is skipped with no change.
                                SplitLine(2) = SplitLine(2).Trim
                                Select Case SplitLine(2)
                                    Case "set"
                                        .tbAVC6_vavCfg1Setpoint.Text = SplitLine(3)
                                        AVC6_vavCfg1Setpoint = SplitLine(3)

                                        .tbAVC6_vavCfg1CfmMinVol.Text = SplitLine(4)
                                        AVC6_vavCfg1CfmMinVol = SplitLine(4)

                                        .tbAVC6_vavCfg1CfmMaxVol.Text = SplitLine(5)
                                        AVC6_vavCfg1CfmMaxVol = SplitLine(5)
                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg1CfmAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg1CfmAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg1CfmAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg1CfmAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg1CfmAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg1CfmAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg1CfmAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg1CfmAlarmEnable = SplitLine(7)
                                    Case "cfmdev"
                                        .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg1CfmDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg1CfmDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg1CfmDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg1CfmDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg1CfmDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg1CfmDevAlarmEnable = SplitLine(7)
                                    Case "fvalrm"
                                        .tbAVC6_vavCfg1FvAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg1FvAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg1FvAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg1FvAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg1FvAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg1FvAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg1FvAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg1FvAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg1FvAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg1FvAlarmEnable = SplitLine(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg1FvDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg1FvDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg1FvDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg1FvDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg1FvDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg1FvDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg1FvDevAlarmEnable = SplitLine(7)
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg1SashPositionAlarmIndelay = SplitLine(3)

                                        .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg1SashPositionAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg1SashPositionAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg1SashPositionAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg1SashPositionAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg1SashPositinAlarmEnable = SplitLine(7)

                                        .tbAVC6_vavCfg1RelayInverted.Text = SplitLine(8)
                                        AVC6_vavCfg1RelayInverted = SplitLine(8)
                                End Select
                            Case "2"
                                SplitLine(2) = SplitLine(2).Trim
                                Select Case SplitLine(2)
                                    Case "set"
                                        .tbAVC6_vavCfg2Setpoint.Text = SplitLine(3)
                                        AVC6_vavCfg2Setpoint = SplitLine(3)

                                        .tbAVC6_vavCfg2CfmMinVol.Text = SplitLine(4)
                                        AVC6_vavCfg2CfmMinVol = SplitLine(4)

                                        .tbAVC6_vavCfg2CfmMaxVol.Text = SplitLine(5)
                                        AVC6_vavCfg2CfmMaxVol = SplitLine(5)
                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg2CfmAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg2CfmAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg2CfmAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg2CfmAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg2CfmAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg2CfmAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg2CfmAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg2CfmAlarmEnable = SplitLine(7)
                                    Case "cfmdev"
                                        .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg2CfmDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg2CfmDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg2CfmDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg2CfmDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg2CfmDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg2CfmDevAlarmEnable = SplitLine(7)
                                    Case "fvalrm"
                                        .tbAVC6_vavCfg2FvAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg2FvAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg2FvAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg2FvAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg2FvAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg2FvAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg2FvAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg2FvAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg2FvAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg2FvAlarmEnable = SplitLine(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg2FvDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg2FvDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg2FvDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg2FvDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg2FvDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg2FvDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg2FvDevAlarmEnable = SplitLine(7)
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg2SashPositionAlarmIndelay = SplitLine(3)

                                        .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg2SashPositionAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg2SashPositionAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg2SashPositionAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg2SashPositionAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg2SashPositinAlarmEnable = SplitLine(7)

                                        .tbAVC6_vavCfg2RelayInverted.Text = SplitLine(8)
                                        AVC6_vavCfg2RelayInverted = SplitLine(8)
                                End Select
                            ' A channel of "4" or more matches no case of the outer Select, so
                            ' such a vavCfg line is ignored without error.
                            Case "3"
                                SplitLine(2) = SplitLine(2).Trim
                                Select Case SplitLine(2)
                                    Case "set"
                                        .tbAVC6_vavCfg3Setpoint.Text = SplitLine(3)
                                        AVC6_vavCfg3Setpoint = SplitLine(3)

                                        .tbAVC6_vavCfg3CfmMinVol.Text = SplitLine(4)
                                        AVC6_vavCfg3CfmMinVol = SplitLine(4)

                                        .tbAVC6_vavCfg3CfmMaxVol.Text = SplitLine(5)
                                        AVC6_vavCfg3CfmMaxVol = SplitLine(5)
                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg3CfmAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg3CfmAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg3CfmAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg3CfmAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg3CfmAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg3CfmAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg3CfmAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg3CfmAlarmEnable = SplitLine(7)
                                    Case "cfmdev"
                                        .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg3CfmDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg3CfmDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg3CfmDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg3CfmDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg3CfmDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg3CfmDevAlarmEnable = SplitLine(7)
                                    Case "fvalrm"
                                        .tbAVC6_vavCfg3FvAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg3FvAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg3FvAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg3FvAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg3FvAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg3FvAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg3FvAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg3FvAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg3FvAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg3FvAlarmEnable = SplitLine(7)
                                    Case "fvdev"
                                        .tbAVC6_vavCfg3FvDevAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg3FvDevAlarmInDelay = SplitLine(3)

                                        .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg3FvDevAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg3FvDevAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg3FvDevAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg3FvDevAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg3FvDevAlarmEnable = SplitLine(7)
                                    Case "sashalrm"
                                        .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text = SplitLine(3)
                                        AVC6_vavCfg3SashPositionAlarmIndelay = SplitLine(3)

                                        .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text = SplitLine(4)
                                        AVC6_vavCfg3SashPositionAlarmOutDelay = SplitLine(4)

                                        .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text = SplitLine(5)
                                        AVC6_vavCfg3SashPositionAlarmLowerLimit = SplitLine(5)

                                        .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text = SplitLine(6)
                                        AVC6_vavCfg3SashPositionAlarmUpperLimit = SplitLine(6)

                                        .tbAVC6_vavCfg3SashPositionAlarmEnable.Text = SplitLine(7)
                                        AVC6_vavCfg3SashPositinAlarmEnable = SplitLine(7)

                                        .tbAVC6_vavCfg3RelayInverted.Text = SplitLine(8)
                                        AVC6_vavCfg3RelayInverted = SplitLine(8)
                                End Select
                        End Select
                    ElseIf SplitLine(0).Contains("cfmAlrm") Then
                        ' A cfmAlrm line needs eight fields: out-delay, in-delay, lower threshold,
                        ' upper threshold, polarity, enabled and status. The lowercase "cfmalrm"
                        ' sub-keyword of vavCfg lines sits in field 2, not field 0, so those lines
                        ' never reach this branch.
                        .tbAVC6_cfmAlrmOutDelay.Text = SplitLine(1)
                        AVC6_cfmAlrmOutDelay = SplitLine(1)

                        .tbAVC6_cfmAlrmInDelay.Text = SplitLine(2)
                        AVC6_cfmAlrmIndelay = SplitLine(2)

                        .tbAVC6_cfmAlrmLowerThreshold.Text = SplitLine(3)
                        AVC6_cfmAlrmLowerthreshold = SplitLine(3)

                        .tbAVC6_cfmAlrmUpperThreshold.Text = SplitLine(4)
                        AVC6_cfmAlrmUpperThreshold = SplitLine(4)

                        .tbAVC6_cfmAlrmPolarity.Text = SplitLine(5)
                        AVC6_cfmAlrmPolarity = SplitLine(5)

                        .tbAVC6_cfmAlrmEnabled.Text = SplitLine(6)
                        AVC6_cfmAlrmEnabled = SplitLine(6)

                        .tbAVC6_cfmAlrmStatus.Text = SplitLine(7)
                        AVC6_cfmAlrmStatus = SplitLine(7)
                    ElseIf SplitLine(0).Contains("devAlrm") Then
                        ' Same eight-field layout and out-before-in delay order as cfmAlrm, stored
                        ' in the devAlrm boxes and variables.
                        .tbAVC6_devAlrmOutDelay.Text = SplitLine(1)
                        AVC6_devAlrmOutDelay = SplitLine(1)

                        .tbAVC6_devAlrmInDelay.Text = SplitLine(2)
                        AVC6_devAlrmIndelay = SplitLine(2)

                        .tbAVC6_devAlrmLowerThreshold.Text = SplitLine(3)
                        AVC6_devAlrmLowerthreshold = SplitLine(3)

                        .tbAVC6_devAlrmUpperThreshold.Text = SplitLine(4)
                        AVC6_devAlrmUpperThreshold = SplitLine(4)

                        .tbAVC6_devAlrmPolarity.Text = SplitLine(5)
                        AVC6_devAlrmPolarity = SplitLine(5)

                        .tbAVC6_devAlrmEnabled.Text = SplitLine(6)
                        AVC6_devAlrmEnabled = SplitLine(6)

                        .tbAVC6_devAlrmStatus.Text = SplitLine(7)
                        AVC6_devAlrmStatus = SplitLine(7)
                    ElseIf SplitLine(0).Contains("EnrgConsAlrm") Then
                        ' An EnrgConsAlrm line needs eight fields, with values in fields 1 to 7.
                        ' Here the in-delay, in field 6, comes before the out-delay, in field 7,
                        ' unlike the cfmAlrm order.
                        .tbAVC6_EnrgConsAlrmState.Text = SplitLine(1)
                        AVC6_EnrgConsAlrmEnabled = SplitLine(1)

                        .tbAVC6_EnrgConsAlrmEnabled.Text = SplitLine(2)
                        AVC6_EnrgConsAlrmEnabled = SplitLine(2)

                        .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text = SplitLine(3)
                        AVC6_EnrgConsAlrmSensorDigitalInput = SplitLine(3)

                        .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text = SplitLine(4)
                        AVC6_EnrgConsAlrmPresenceDetectedState = SplitLine(4)

                        .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text = SplitLine(5)
                        AVC6_EnrgConsAlrmSashMaxOpenTrigger = SplitLine(5)

                        .tbAVC6_EnrgConsAlrmInDelay.Text = SplitLine(6)
                        AVC6_EnrgConsAlrmInDelay = SplitLine(6)

                        .tbAVC6_EnrgConsAlrmOutDelay.Text = SplitLine(7)
                        AVC6_EnrgConsAlrmOutDelay = SplitLine(7)
                    ElseIf SplitLine(0).Contains("sashDef") Then
                        ' The form shows each dimension multiplied by 12 with three decimals,
                        ' while the variable keeps the file text unchanged. For example "2.5"
                        ' appears as 30.000 and is stored as "2.5". The product needs the field to
                        ' convert to a number, so non-numeric text raises InvalidCastException,
                        ' which the Catch below does not handle.
                        .tbAVC6_sashDefMaxVertWidthFt.Text = String.Format("{0:0.000}", Double.Parse(SplitLine(1) * 12))
                        ' These six variables keep the unscaled file text while their boxes show
                        ' twelve times that value. Code that reads one of them must not assume it
                        ' equals what the form shows.
                        AVC6_sashDefMaxVertWidthFt = SplitLine(1)

                        ' The product is a Double that is turned back into text for Double.Parse
                        ' and then formatted. For "0.3333" the box shows "4.000", because 3.9996
                        ' rounds at three decimals; the variable still holds "0.3333".
                        .tbAVC6_sashDefMaxVertHeightFt.Text = String.Format("{0:0.000}", Double.Parse(SplitLine(2) * 12))
                        AVC6_sashDefMaxVertHeightFt = SplitLine(2)

                        .tbAVC6_sashDefAirFoilSlotHeightFt.Text = String.Format("{0:0.000}", Double.Parse(SplitLine(3) * 12))
                        AVC6_sashDefAirFoilSlotHeightFt = SplitLine(3)

                        .tbAVC6_sashDefBypassSlotHeightFt.Text = String.Format("{0:0.000}", Double.Parse(SplitLine(4) * 12))
                        AVC6_sashDefBypassSlotHeightFt = SplitLine(4)

                        .tbAVC6_sashDefMaxHorzWidthFt.Text = String.Format("{0:0.000}", Double.Parse(SplitLine(5) * 12))
                        AVC6_sashDefMaxHorzWidthFt = SplitLine(5)

                        .tbAVC6_sashDefMaxHorzHeightFt.Text = String.Format("{0:0.000}", Double.Parse(SplitLine(6) * 12))
                        AVC6_sashDefMaxHorzHeightFt = SplitLine(6)

                        ' From field 7 on, sashDef values are shown as read, without scaling.
                        .tbAVC6_sashDefSashMode.Text = SplitLine(7)
                        ' A sashDef line needs fifteen fields. A line with seven fields updates
                        ' the six scaled dimensions, then throws at field 7 and leaves the sash
                        ' mode and the raw values unchanged.
                        AVC6_sashDefSashMode = SplitLine(7)

                        .tbAVC6_sashDefFvOpenAreaAdjust.Text = SplitLine(8)
                        AVC6_sashDefFvOpenAreaAdjust = SplitLine(8)

                        .tbAVC6_sashDefSashSensorFaultEnable.Text = SplitLine(9)
                        AVC6_sashDefSashSensorFaultEnable = SplitLine(9)

                        ' The raw open limits in fields 10 to 13 are copied as text, without the
                        ' factor of 12 used for the dimensions above.
                        .tbAVC6_sashDefMaxVertOpenRaw.Text = SplitLine(10)
                        AVC6_sashDefMaxVertOpenRaw = SplitLine(10)

                        .tbAVC6_sashDefMinVertOpenRaw.Text = SplitLine(11)
                        AVC6_sashDefMinVertOpenRaw = SplitLine(11)

                        .tbAVC6_sashDefMaxHorzOpenRaw.Text = SplitLine(12)
                        AVC6_sashDefMaxHorzOpenRaw = SplitLine(12)

                        .tbAVC6_sashDefMinHorzOpenRaw.Text = SplitLine(13)
                        AVC6_sashDefMinHorzOpenRaw = SplitLine(13)

                        .tbAVC6_sashDefVertSashSensors.Text = SplitLine(14)
                        AVC6_sashDefVertSashSensors = SplitLine(14)
                    ElseIf SplitLine(0).Contains("avSet") Then
                        ' An avSet line needs four fields. Its three values go to the avSet1 to
                        ' avSet3 boxes and variables in fields 1 to 3.
                        .tbAVC6_avSet1_Mode.Text = SplitLine(1)
                        AVC6_avSet1_Mode = SplitLine(1)

                        .tbAVC6_avSet2_oosMinSashPercent.Text = SplitLine(2)
                        AVC6_avSet2_oosMinSashPercent = SplitLine(2)

                        .tbAVC6_avSet3_oosVolCtrlStpt.Text = SplitLine(3)
                        AVC6_avSet3_oosVolCtrlStpt = SplitLine(3)
                    ElseIf SplitLine(0).Contains("lfecCut") Then
                        ' A lfecCut line needs seven fields. Disable and enable values alternate,
                        ' first for 1_2 and then for 3_4, and the Hz and valve-percent values
                        ' follow in fields 5 and 6.
                        .tbAVC6_LFECCutDisable_1_2.Text = SplitLine(1)
                        Factory_LFECCutDisable1_2 = SplitLine(1)

                        .tbAVC6_LFECCutEnable_1_2.Text = SplitLine(2)
                        Factory_LFECCutEnable1_2 = SplitLine(2)

                        .tbAVC6_LFECCutDisable_3_4.Text = SplitLine(3)
                        Factory_LFECCutDisable3_4 = SplitLine(3)

                        .tbAVC6_LFECCutEnable_3_4.Text = SplitLine(4)
                        Factory_LFECCutEnable3_4 = SplitLine(4)

                        .tbAVC6_HzToDisableLFEC1SideFlow.Text = SplitLine(5)
                        Factory_HzToDisableLFEC1SideFlow = SplitLine(5)

                        .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = SplitLine(6)
                        Factory_ValvePercentToDisableLFEC1SideFlow = SplitLine(6)
                    ElseIf SplitLine(0).Contains("lfecOn") Then
                        ' "lfecOn" and "lfecOff" differ only after "lfecO", and neither key
                        ' contains the other, so their order is free. Each line needs five fields,
                        ' one per channel 1 to 4 in order.
                        .tbAVC6_lfecOn1.Text = SplitLine(1)
                        Factory_lfecOn1 = SplitLine(1)

                        .tbAVC6_lfecOn2.Text = SplitLine(2)
                        Factory_lfecOn2 = SplitLine(2)

                        .tbAVC6_lfecOn3.Text = SplitLine(3)
                        Factory_lfecOn3 = SplitLine(3)

                        .tbAVC6_lfecOn4.Text = SplitLine(4)
                        Factory_lfecOn4 = SplitLine(4)
                    ElseIf SplitLine(0).Contains("lfecOff") Then
                        .tbAVC6_lfecOff1.Text = SplitLine(1)
                        Factory_lfecOff1 = SplitLine(1)

                        .tbAVC6_lfecOff2.Text = SplitLine(2)
                        Factory_lfecOff2 = SplitLine(2)

                        .tbAVC6_lfecOff3.Text = SplitLine(3)
                        Factory_lfecOff3 = SplitLine(3)

                        .tbAVC6_lfecOff4.Text = SplitLine(4)
                        Factory_lfecOff4 = SplitLine(4)
                    ElseIf SplitLine(0).Contains("actLimit") Then
                        ' An actLimit line needs five fields: the low and high limits, then the
                        ' deviation fault percent and the fault in-delay.
                        .tbAVC6_actLimit_lo.Text = SplitLine(1)
                        AVC6_actLimit_lo = SplitLine(1)

                        .tbAVC6_actLimit_hi.Text = SplitLine(2)
                        AVC6_actLimit_hi = SplitLine(2)

                        .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = SplitLine(3)
                        AVC6_actLimit_ActuatorDeviationFaultPercent = SplitLine(3)

                        .tbAVC6_actLimit_ActuatorFaultInDelay.Text = SplitLine(4)
                        AVC6_actLimit_ActuatorFaultInDelay = SplitLine(4)
                    ElseIf SplitLine(0).Contains("actOvr") Then
                        ' An actOvr line needs three fields, with the enabled flag in field 1 and
                        ' the position in field 2.
                        .tbAVC6_actOvr_Enabled.Text = SplitLine(1)
                        AVC6_actOvr_Enabled = SplitLine(1)

                        .tbAVC6_actOvr_Position.Text = SplitLine(2)
                        AVC6_actOvr_Position = SplitLine(2)
                    ElseIf SplitLine(0).Contains("vlvId") Then
                        ' Valve ids are keyed by a trimmed "1" or "2"; other values are ignored.
                        SplitLine(1) = SplitLine(1).Trim
                        Select Case SplitLine(1)
                            Case "1"
                                ' "vlvId,2,V-17" stores "V-17" for valve 2. A valve id that itself
                                ' contains "=" or a comma is cut at that character.
                                .tbAVC6_vlvId1.Text = SplitLine(2)
                                AVC6_vlvId1 = SplitLine(2)
                            Case "2"
                                .tbAVC6_vlvId2.Text = SplitLine(2)
                                AVC6_vlvId2 = SplitLine(2)
                        End Select
                    ElseIf SplitLine(0).Contains("adjCfm") Then
                        ' An adjCfm line needs three fields, for the values numbered 0 and 1.
                        .tbAVC6_adjCfm0.Text = SplitLine(1)
                        Factory_adjCfm0 = SplitLine(1)

                        .tbAVC6_adjCfm1.Text = SplitLine(2)
                        Factory_adjCfm1 = SplitLine(2)
                    ElseIf SplitLine(0).Contains("cfmBiasSet") Then
                        ' Needs two fields. "cfmBiasSet" shares only "cfm" with "cfmAlrm" and
                        ' "cfmCal" and does not contain "cavSet", "avSet" or "doSet", so no branch
                        ' above takes it.
                        .tbAVC6_cfmBiasSetValue.Text = SplitLine(1)
                        AVC6_cfmBiasSetValue = SplitLine(1)
                    ElseIf SplitLine(0).Contains("cfmCal") Then
                        ' Calibration set "0" fills the channel 1_2 values and set "1" fills the
                        ' channel 3_4 values. Each needs six fields, and the box and variable of
                        ' each case receive the index itself.
                        SplitLine(1) = SplitLine(1).Trim
                        Select Case SplitLine(1)
                            Case "0"
                                ' Only indices "0" and "1" exist. A line with any other index
                                ' matches no case and is ignored.
                                .tbAVC6_CfmCal0.Text = SplitLine(1)
                                Factory_CfmCal0 = SplitLine(1)

                                .tbAVC6_CfmCal0Ch1_2LowHz.Text = SplitLine(2)
                                Factory_CfmCal0Ch1_2LowHz = SplitLine(2)

                                .tbAVC6_CfmCal0Ch1_2LowCfm.Text = SplitLine(3)
                                Factory_CfmCal0Ch1_2LowCfm = SplitLine(3)

                                .tbAVC6_CfmCal0Ch1_2HighHz.Text = SplitLine(4)
                                Factory_CfmCal0Ch1_2HighHz = SplitLine(4)

                                .tbAVC6_CfmCal0Ch1_2HighCfm.Text = SplitLine(5)
                                Factory_CfmCal0Ch1_2HighCfm = SplitLine(5)
                            Case "1"
                                ' "cfmCal,1,20,100,200,1000" stores "1" in the index box and sets
                                ' the 3_4 low point to 20 Hz and 100 cfm and the high point to 200
                                ' Hz and 1000 cfm.
                                .tbAVC6_CfmCal1.Text = SplitLine(1)
                                Factory_CfmCal1 = SplitLine(1)

                                .tbAVC6_CfmCal1Ch3_4LowHz.Text = SplitLine(2)
                                Factory_CfmCal1Ch3_4LowHz = SplitLine(2)

                                .tbAVC6_CfmCal1Ch3_4LowCfm.Text = SplitLine(3)
                                Factory_CfmCal1Ch3_4LowCfm = SplitLine(3)

                                .tbAVC6_CfmCal1Ch3_4HighHz.Text = SplitLine(4)
                                Factory_CfmCal1Ch3_4HighHz = SplitLine(4)

                                .tbAVC6_CfmCal1Ch3_4HighCfm.Text = SplitLine(5)
                                Factory_CfmCal1Ch3_4HighCfm = SplitLine(5)
                        End Select
                    ElseIf SplitLine(0).Contains("maxCfm") Then
                        ' A maxCfm line needs three fields, the 1_2 value and then the 3_4 value.
                        .tbAVC6_maxCfm1_2.Text = SplitLine(1)
                        Factory_maxCfm1_2 = SplitLine(1)

                        .tbAVC6_maxCfm3_4.Text = SplitLine(2)
                        Factory_maxCfm3_4 = SplitLine(2)
                    ElseIf SplitLine(0).Contains("fArea") Then
                        ' Needs two fields; only field 1 is stored as the duct area.
                        .tbAVC6_DuctArea.Text = SplitLine(1)
                        Factory_DuctArea = SplitLine(1)
                    ElseIf SplitLine(0).Contains("fCut") Then
                        ' An fCut line needs five fields. The two cutoff ratios come before the
                        ' two minimum frequencies, each as a 1_2, 3_4 pair.
                        .tbAVC6_Hi_LoCutoffRatio1_2.Text = SplitLine(1)
                        Factory_Hi_LoCutoffRatio1_2 = SplitLine(1)

                        .tbAVC6_Hi_LoCutoffRatio3_4.Text = SplitLine(2)
                        Factory_Hi_LoCutoffRatio3_4 = SplitLine(2)

                        .tbAVC6_MinFreq1_2.Text = SplitLine(3)
                        Factory_MinFreq1_2 = SplitLine(3)

                        .tbAVC6_MinFreq3_4.Text = SplitLine(4)
                        Factory_MinFreq3_4 = SplitLine(4)
                    ElseIf SplitLine(0).Contains("flFact") Then
                        ' Needs two fields; any further fields on the line are ignored.
                        .tbAVC6_flFactor.Text = SplitLine(1)
                        AVC6_flFactor = SplitLine(1)
                    ElseIf SplitLine(0).Contains("filtc") Then
                        ' A filtc line needs eight fields. Fields 1 to 6 pair a displayed filter
                        ' with an Ao filter for cfm, Fv and face open area in turn, and field 7 is
                        ' the second displayed Fv filter.
                        .tbAVC6_DisplayedCfmFilter.Text = SplitLine(1)
                        AVC6_DisplayedCfmFilter = SplitLine(1)

                        .tbAVC6_AoCfmFilter.Text = SplitLine(2)
                        AVC6_AoCfmFilter = SplitLine(2)

                        .tbAVC6_DisplayedFvFilter.Text = SplitLine(3)
                        AVC6_DisplayedFvFilter = SplitLine(3)

                        .tbAVC6_AOFvFilter.Text = SplitLine(4)
                        AVC6_AOFvFilter = SplitLine(4)

                        .tbAVC6_DisplayedFaceOpenAreaFilter.Text = SplitLine(5)
                        AVC6_DisplayedFaceOpenAreaFilter = SplitLine(5)

                        .tbAVC6_AoFaceOpenAreaFilter.Text = SplitLine(6)
                        AVC6_AoFaceOpenAreaFilter = SplitLine(6)

                        .tbAVC6_DisplayedFvSecondFilter.Text = SplitLine(7)
                        AVC6_DisplayedFvSecondFilter = SplitLine(7)
                    ElseIf SplitLine(0).Contains("flPid") Then
                        .tbAVC6_flPid_P.Text = SplitLine(1)
                        AVC6_flPid_P = SplitLine(1)

                        .tbAVC6_flPid_I.Text = SplitLine(2)
                        AVC6_flPid_I = SplitLine(2)

                        .tbAVC6_flPid_D.Text = SplitLine(3)
                        AVC6_flPid_D = SplitLine(3)

                        .tbAVC6_flPid_Action.Text = SplitLine(4)
                        AVC6_flPid_Action = SplitLine(4)

                        .tbAVC6_flPid_DeadBand.Text = SplitLine(5)
                        AVC6_flPid_DeadBand = SplitLine(5)

                        .tbAVC6_flPid_BacPrioLvl.Text = SplitLine(6)
                        AVC6_flPid_BacPrioLvl = SplitLine(6)

                        .tbAVC6_flPid_MinFlow.Text = SplitLine(7)
                    ElseIf SplitLine(0).Contains("flUnits") Then
                        ' An flUnits line needs six fields: BACnet volume and velocity units,
                        ' display volume and velocity units, then the display mode.
                        .tbAVC6_BacNetVolUnits.Text = SplitLine(1)
                        AVC6_BacNetVolUnits = SplitLine(1)

                        .tbAVC6_BacNetVelUnits.Text = SplitLine(2)
                        AVC6_BacNetVelUnits = SplitLine(2)

                        .tbAVC6_DisplayVolUnits.Text = SplitLine(3)
                        AVC6_DisplayVolUnits = SplitLine(3)

                        .tbAVC6_DisplayVelUnits.Text = SplitLine(4)
                        AVC6_DisplayVelUnits = SplitLine(4)

                        .tbAVC6_FhDisplayMode.Text = SplitLine(5)
                        AVC6_FhDisplayMode = SplitLine(5)
                    ElseIf SplitLine(0).Contains("ftune") Then
                        ' An ftune line needs three fields.
                        .tbAVC6_FtuneFilterMax.Text = SplitLine(1)
                        Factory_FtunFilterMax = SplitLine(1)

                        .tbAVC6_FtunefAtFilterMax.Text = SplitLine(2)
                        Factory_FtunefAtFilterMax = SplitLine(2)
                    ElseIf SplitLine(0).Contains("bacBaud") Then
                        ' A bacBaud line needs four fields. The object name and description are
                        ' split like any other value, so a description with a comma keeps only its
                        ' first part. A name with a comma pushes its second half into the
                        ' description box.
                        .tbAVC6_BACnetSpeed.Text = SplitLine(1)
                        Factory_BACnetSpeed = SplitLine(1)

                        .tbAVC6_BACnetDeviceObjectName.Text = SplitLine(2)
                        Factory_BACnetDeviceObjectName = SplitLine(2)

                        .tbAVC6_BACnetDeviceObjectDescription.Text = SplitLine(3)
                        Factory_BACnetDeviceObjectDescription = SplitLine(3)
                    ElseIf SplitLine(0).Contains("BACnetFHSetpoint") Then
                        ' Needs seven fields. The key is matched case-sensitively with its
                        ' capitals, so a lowercase "bacnetFHSetpoint" line matches no branch and
                        ' is ignored.
                        .tbAVC6_BACnetFHSetpointValue.Text = SplitLine(1)
                        AVC6_BACnetFHSetpointValue = SplitLine(1)

                        .tbAVC6_BACnetFHSetpointText.Text = SplitLine(2)
                        AVC6_BACnetFHSetpointText = SplitLine(2)

                        .tbAVC6_BACnetFHSetpointDi1Enabled.Text = SplitLine(3)
                        AVC6_BACnetFHSetpointDi1Enabled = SplitLine(3)

                        .tbAVC6_BACnetFHSetpointDi2Enabled.Text = SplitLine(4)
                        AVC6_BACnetFHSetpointDi2Enabled = SplitLine(4)

                        .tbAVC6_BACnetFHSetpointDi1State.Text = SplitLine(5)
                        AVC6_BACnetFHSetpointDi1State = SplitLine(5)

                        .tbAVC6_BACnetFHSetpointDi2State.Text = SplitLine(6)
                        AVC6_BACnetFHSetpointDi2State = SplitLine(6)
                    ElseIf SplitLine(0).Contains("flSafeSet") Then
                        ' Needs two fields; only field 1 is read.
                        .tbAVC6_flSafeSet_bacNETDefaultStpt.Text = SplitLine(1)
                        AVC6_flSafeSet_bacNETDefaultStpt = SplitLine(1)
                    ElseIf SplitLine(0).Contains("purgeCfg") Then
                        ' A purgeCfg line needs five fields.
                        .tbAVC6_purgeCfgHowPurge.Text = SplitLine(1)
                        AVC6_purgeCfgHowPurge = SplitLine(1)

                        .tbAVC6_purgeCfgPurgeAct.Text = SplitLine(2)
                        AVC6_purgeCfgPurgeAct = SplitLine(2)

                        .tbAVC6_purgeCfgPurgeCfm.Text = SplitLine(3)
                        AVC6_purgeCfgPurgeCfm = SplitLine(3)

                        .tbAVC6_purgeCfgPurgeActive.Text = SplitLine(4)
                        AVC6_purgeCfgPurgeActive = SplitLine(4)
                    ElseIf SplitLine(0).Contains("flshCnt") Then
                        ' Flash count is the last key tested. A line whose key matches none of the
                        ' branches falls through the If without error and without any change.
                        .tbAVC6_FlashCount.Text = SplitLine(1)
                        Factory_FlashCount = SplitLine(1)
                    End If
                Catch ex As System.IndexOutOfRangeException
                    ' Reached when a line has fewer fields than its branch reads. Field 0 always
                    ' exists, because Split returns at least one element, so the keyword tests
                    ' never land here. Continue While goes straight to the next line; other
                    ' exception types are not caught here and leave the loop through the Finally.
                    Continue While
                End Try
            End With
        End While
        Finally
        ' The Finally closes file 2 after the loop reads to the end, and also when a line raises
        ' an exception that the Catch above does not handle.
        FileClose(2)
        End Try
    End Sub
#End Region
End Module
