Partial Module SaveAndLoadFunctions
    ''' <summary>
    ''' Loads a saved converter file into the older model's fields on frmAVCConverter and into the
    ''' User_ and AVC5_ globals, then reads the built-in factory defaults for the newer model. For
    ''' most newer-model fields, the text box takes the user's value from the matching older-model
    ''' text box, while the AVC6_ or Factory_ global keeps the factory value. After a load, the form
    ''' and the globals therefore hold different values for the same field.
    ''' </summary>
    Friend Sub AVCLoadFile()
        ' Replaced by the array from each Split below. The one-element start only gives the name a
        ' value before the first line is read.
        Dim ReadFile(0) As String
        ' Set once the file is judged scrambled and never cleared inside the loop, so every later
        ' line also goes through Unscramble.
        Dim interruptLoad As Boolean = False

        ' File number 1 is fixed, so it must not be open elsewhere when this runs. The Finally
        ' after the loop closes it on every way out, including an exception. A path that does not
        ' exist throws here, before any field on the form changes.
        FileOpen(1, userFilePath, OpenMode.Input)

        ' The scrambled-or-plain decision rests on the first line only. If that line holds
        ' "version" anywhere, firstPass drops to False and no line is unscrambled. If it does not,
        ' interruptLoad turns True and stays True for the rest of the file. A blank first line
        ' therefore also puts the whole file in scrambled mode, and an empty file skips the loop
        ' entirely and goes straight to the factory pass.
        Dim firstPass As Boolean = True
        ' The Try covers only the read loop, so its Finally closes file 1 whether the loop ends at
        ' end of file, leaves through Exit Sub on a rejected version, or unwinds on a conversion
        ' error that the inner Catch does not take. The factory pass below sits outside this
        ' block.
        Try
        ' EOF is tested before each read, so the body never runs on an empty file. The last line
        ' is still read when it has no trailing line break.
        While Not EOF(1)
            ' LineInput returns the line without its terminator, so the last value on a line ends
            ' where the line's text ends. Spaces inside the line are kept as they are.
            Dim line As String = LineInput(1)
            ' This test looks at the whole raw line before any unscrambling, whereas the version
            ' branch below only looks at the key field after the Split.
            If line.Contains("version") = False And firstPass = True Then
                ' Take a scrambled first line: it holds no readable "version", so this sets the
                ' flag. The Unscramble call below then runs on that same first line, which is how
                ' its version key becomes readable before the Split and how the v5 test can still
                ' apply.
                interruptLoad = True
            ElseIf firstPass = True Then
                ' Reached only when the first line contains "version". After that, neither branch
                ' changes anything, because firstPass is False and interruptLoad keeps its False
                ' start for the rest of the file.
                firstPass = False
            End If

            ' Unscrambling has to come before the Split, because the comma and equals delimiters
            ' are only readable once the line is unscrambled.
            If interruptLoad = True Then line = Unscramble(line)

            ' Splitting on both delimiters puts the key and its values in one array:
            ' "aoCfg=1,a,b,c" gives aoCfg, 1, a, b, c at indexes 0 to 4. Empty fields are kept, so
            ' positions never shift on an empty value. A text value that holds a comma or an
            ' equals sign is cut into extra fields and pushes every later value one place along. A
            ' key that appears on more than one line is applied each time, so the last such line
            ' wins for every field it reaches.
            ReadFile = line.Split(","c, "="c)

            ' Both passes fill this form. The rejection path below sets its flag on frmConverter
            ' instead, not on the local interruptLoad.
            With frmAVCConverter
                ' Only IndexOutOfRangeException is caught. A line with fewer fields than its
                ' branch reads keeps every assignment made before the absent index, skips the rest
                ' of that branch, and the loop moves on to the next line. For example,
                ' "aiScale=1,a,b" sets FullScaleInput to a and Vref to b, then stops at index 4
                ' and leaves PrimaryCal1x onward as they were. Conversion errors from CInt, CDbl
                ' or a numeric Case comparison are not caught here and propagate to the caller.
                Try

#Region "version array"
                    ' Branches are tried in order and match with Contains, so a key is taken by
                    ' the first test whose text it contains anywhere. Order therefore matters.
                    ' cavSetName must be tested before cavSet, and both before avSet, because each
                    ' longer key contains the shorter one. Any later key containing "eSn" would
                    ' also be taken by that branch. A file with no version line never reaches this
                    ' check and loads without the v5 test.
                    If ReadFile(0).Contains("version") Then
                        ' Any field 1 that contains "v5" anywhere passes, so "v5.1" and "xv5" are
                        ' both accepted.
                        If Not ReadFile(1).Contains("v5") Then
                            ' MsgBox is modal, so the load stops here with file 1 still open until
                            ' the user closes the message. Only then does the flag get set and the
                            ' file get closed.
                            MsgBox("File format does not match file extension! This will produce an invalid configuration file. Please load a correctly formatted file.", MsgBoxStyle.Critical, "Incorrect File Format")
                            ' File 1 is closed here and again, harmlessly, by the Finally after
                            ' the loop. The factory pass never runs on this path, and fields already
                            ' filled from earlier lines stay on the form.
                            frmConverter.interruptLoad = True : FileClose(1)
                            Exit Sub
                        Else
                            ' The version line carries board version, compile date and display
                            ' version in fields 1 to 3.
                            .tbAVC5_TransmitterVersion.Text = ReadFile(1)
                            ' For "version=v5.2,d,v1", field 1 is v5.2. The box and
                            ' User_BoardVersion both take it as text, with no Trim, so any leading
                            ' space after the equals sign is kept in both.
                            User_BoardVersion = ReadFile(1)

                            ' A version line with only two fields throws IndexOutOfRangeException
                            ' at this read. Board version is already stored, while compile date
                            ' and display version keep their earlier text.
                            .tbAVC5_CompileDate.Text = ReadFile(2)
                            User_CompileDate = ReadFile(2)

                            ' The display version is the last field read. Anything after field 3
                            ' on the version line is ignored.
                            .tbAVC5_DisplayVersion.Text = ReadFile(3)
                            User_DisplayVersion = ReadFile(3)

                        End If
#End Region

                    ElseIf ReadFile(0).Contains("cpuId") Then
                        ' String.Contains is ordinal and case-sensitive, so a key has to match the
                        ' case used in these tests exactly. A line keyed "cpuid" reaches no branch
                        ' and is skipped. Only field 1 is read here, and any extra fields are
                        ' ignored.
                        .tbAVC5_CpuIdNumber.Text = ReadFile(1)
                        ' The global takes the same text as the box. This older-model side is the
                        ' only place the user's CPU id is stored during the load.
                        User_CpuIdNumber = ReadFile(1)

                    ElseIf ReadFile(0).Contains("cpuType") Then
                        ' Neither cpuId nor cpuType contains the other, so the order of these two
                        ' tests has no effect on which branch a key reaches.
                        .tbAVC5_CpuType.Text = ReadFile(1)
                        ' The cpuType value is kept in User_CpuPassword, which the factory pass
                        ' mirrors with Factory_CpuPassword.
                        User_CpuPassword = ReadFile(1)

                    ElseIf ReadFile(0).Contains("baPoll") Then
                        ' The baPoll value fills the MAC address field. The factory pass accepts
                        ' either baPoll or macAddr for the same field.
                        .tbAVC5_macAddress.Text = ReadFile(1)
                        ' The user pass has no macAddr branch. A user file that names this field
                        ' macAddr therefore leaves the older-model MAC box with its earlier text,
                        ' and the factory pass copies that text across.
                        User_macAddress = ReadFile(1)

                    ElseIf ReadFile(0).Contains("cavSetName") Then
                        ' ReadFile(1) is a String compared with Integer cases, so the match is
                        ' numeric and no Trim is needed: " 2" and "2.0" both pick Case 2. Text
                        ' that is not a number throws InvalidCastException, which the Catch below
                        ' does not handle. Indexes outside 0 to 3 match no case, and the line is
                        ' ignored.
                        Select Case ReadFile(1)

                            ' File index 0 fills text box 1 while the global keeps the file's
                            ' numbering, so each text box number is one higher than its global's.
                            Case 0
                                ' For "cavSetName=0,Lab A", field 1 compares numerically equal to
                                ' 0. "Lab A" then goes to name box 1 and to AVC5_cavSetName0.
                                .tbAVC5_cavSetName1.Text = ReadFile(2)
                                AVC5_cavSetName0 = ReadFile(2)

                            Case 1
                                ' Index 1 fills name box 2, keeping the one-higher box numbering.
                                .tbAVC5_cavSetName2.Text = ReadFile(2)
                                AVC5_cavSetName1 = ReadFile(2)

                            Case 2
                                ' Index 2 fills name box 3.
                                .tbAVC5_cavSetName3.Text = ReadFile(2)
                                AVC5_cavSetName2 = ReadFile(2)

                            Case 3
                                ' Index 3 fills name box 4. A later cavSetName line with the same
                                ' index overwrites both the box and the global.
                                .tbAVC5_cavSetName4.Text = ReadFile(2)
                                AVC5_cavSetName3 = ReadFile(2)
                        End Select
#Region "Dev start"

                    ElseIf ReadFile(0).Contains("tagString") Then
                        ' The tag text is stored untrimmed. A tag containing a comma keeps only
                        ' the part before it in both the box and the global.
                        .tbAVC5_DevTagString.Text = ReadFile(1)
                        User_DevTagString = ReadFile(1)
                    ElseIf ReadFile(0).Contains("modelString") Then
                        ' The factory pass hands this box's text to parseAVCModelNumber. The
                        ' user's model string, not the factory one, therefore drives that call.
                        .tbAVC5_DevModelString.Text = ReadFile(1)
                        User_DevModelString = ReadFile(1)

                    ElseIf ReadFile(0).Contains("mfrDate") Then
                        ' This user date stays on the older-model side only. The newer-model date
                        ' box is later filled from the factory data instead.
                        .tbAVC5_DevMfrDate.Text = ReadFile(1)
                        User_DevMfrDate = ReadFile(1)

                    ElseIf ReadFile(0).Contains("bacDevId") Then
                        ' Kept as text here. The factory pass converts its own device id with
                        ' CInt.
                        .tbAVC5_BACnetDeviceId.Text = ReadFile(1)
                        ' The factory pass copies this text to the newer-model box unchanged,
                        ' while its own global holds the factory id as an Integer.
                        User_BACnetDeviceId = ReadFile(1)

                    ElseIf ReadFile(0).Contains("eSn") Then
                        ' The user serial is shown only on the older-model side. The factory pass
                        ' does not copy this box across.
                        .tbAVC5_ElecSerialNumber.Text = ReadFile(1)
                        User_eSn = ReadFile(1)

                    ElseIf ReadFile(0).Contains("actCh") Then
                        ' Stored as text with no range check. The newer-model box later takes
                        ' exactly this text.
                        .tbAVC5_ActiveChannels.Text = ReadFile(1)
                        User_ActiveChannels = ReadFile(1)

                    ElseIf ReadFile(0).Contains("aiScale") Then
                        ' Trimmed so a padded index still equals the exact text of the Case
                        ' labels, which compare as strings here, unlike the cavSetName cases. An
                        ' index outside 1 to 4 matches nothing, and the line is ignored.
                        ReadFile(1) = ReadFile(1).Trim

                        ' For "aiScale=3,10,2.5,...", the trimmed index "3" picks Case "3". Then
                        ' 10 becomes the full-scale input and 2.5 becomes Vref, and the remaining
                        ' fields follow the layout below.
                        Select Case ReadFile(1)
                            ' After the index, the layout is: full-scale input, Vref, primary
                            ' calibration points 1x, 1y, 2x, 2y, type, type parameters P1 to P4,
                            ' secondary calibration points 1x, 1y, 2x, 2y, minimum input and
                            ' maximum input. That is 19 fields counting the key.
                            Case "1"
                                ' Each pair writes the same text to the box and to the AVC5_
                                ' global. Until the user edits the box, both hold the file's value
                                ' for that field.
                                .tbAVC5_aiScale1_FullScaleInput.Text = ReadFile(2)
                                AVC5_aiScale1_FullScaleInput = ReadFile(2)

                                .tbAVC5_aiScale1_Vref.Text = ReadFile(3)
                                AVC5_aiScale1_Vref = ReadFile(3)

                                .tbAVC5_aiScale1_PrimaryCal1x.Text = ReadFile(4)
                                AVC5_aiScale1_PrimaryCal1x = ReadFile(4)

                                .tbAVC5_aiScale1_PrimaryCal1y.Text = ReadFile(5)
                                AVC5_aiScale1_PrimaryCal1y = ReadFile(5)

                                .tbAVC5_aiScale1_PrimaryCal2x.Text = ReadFile(6)
                                AVC5_aiScale1_PrimaryCal2x = ReadFile(6)

                                .tbAVC5_aiScale1_PrimaryCal2y.Text = ReadFile(7)
                                AVC5_aiScale1_PrimaryCal2y = ReadFile(7)

                                ' The type sits in field 8, between the primary and secondary
                                ' calibration points. A value missing in the middle still leaves
                                ' an empty field, so positions hold.
                                .tbAVC5_aiScale1_Type.Text = ReadFile(8)
                                AVC5_aiScale1_Type = ReadFile(8)

                                .tbAVC5_aiScale1_TypeP1.Text = ReadFile(9)
                                AVC5_aiScale1_TypeP1 = ReadFile(9)

                                .tbAVC5_aiScale1_TypeP2.Text = ReadFile(10)
                                AVC5_aiScale1_TypeP2 = ReadFile(10)

                                .tbAVC5_aiScale1_TypeP3.Text = ReadFile(11)
                                AVC5_aiScale1_TypeP3 = ReadFile(11)

                                .tbAVC5_aiScale1_TypeP4.Text = ReadFile(12)
                                AVC5_aiScale1_TypeP4 = ReadFile(12)

                                ' The secondary calibration starts at field 13. A line with 13
                                ' fields sets everything through TypeP4 and stops here.
                                .tbAVC5_aiScale1_SecondaryCal1x.Text = ReadFile(13)
                                AVC5_aiScale1_SecondaryCal1x = ReadFile(13)

                                .tbAVC5_aiScale1_SecondaryCal1y.Text = ReadFile(14)
                                AVC5_aiScale1_SecondaryCal1y = ReadFile(14)

                                .tbAVC5_aiScale1_SecondaryCal2x.Text = ReadFile(15)
                                AVC5_aiScale1_SecondaryCal2x = ReadFile(15)

                                .tbAVC5_aiScale1_SecondaryCal2y.Text = ReadFile(16)
                                AVC5_aiScale1_SecondaryCal2y = ReadFile(16)

                                .tbAVC5_aiScale1_MinInput.Text = ReadFile(17)
                                AVC5_aiScale1_MinInput = ReadFile(17)

                                .tbAVC5_aiScale1_MaxInput.Text = ReadFile(18)
                                ' MaxInput at field 18 is the last value read. Fields past 18 are
                                ' ignored, and a line with exactly 18 fields sets everything
                                ' except MaxInput.
                                AVC5_aiScale1_MaxInput = ReadFile(18)


                            ' Same 19-field layout as scale 1, written to the scale 2 boxes and
                            ' globals.
                            Case "2"
                                ' Scale 2 begins here. Its fields carry the same meaning as scale
                                ' 1's.
                                .tbAVC5_aiScale2_FullScaleInput.Text = ReadFile(2)
                                AVC5_aiScale2_FullScaleInput = ReadFile(2)

                                .tbAVC5_aiScale2_Vref.Text = ReadFile(3)
                                AVC5_aiScale2_Vref = ReadFile(3)

                                .tbAVC5_aiScale2_PrimaryCal1x.Text = ReadFile(4)
                                AVC5_aiScale2_PrimaryCal1x = ReadFile(4)

                                .tbAVC5_aiScale2_PrimaryCal1y.Text = ReadFile(5)
                                AVC5_aiScale2_PrimaryCal1y = ReadFile(5)

                                .tbAVC5_aiScale2_PrimaryCal2x.Text = ReadFile(6)
                                AVC5_aiScale2_PrimaryCal2x = ReadFile(6)

                                .tbAVC5_aiScale2_PrimaryCal2y.Text = ReadFile(7)
                                AVC5_aiScale2_PrimaryCal2y = ReadFile(7)

                                .tbAVC5_aiScale2_Type.Text = ReadFile(8)
                                AVC5_aiScale2_Type = ReadFile(8)

                                .tbAVC5_aiScale2_TypeP1.Text = ReadFile(9)
                                AVC5_aiScale2_TypeP1 = ReadFile(9)

                                .tbAVC5_aiScale2_TypeP2.Text = ReadFile(10)
                                AVC5_aiScale2_TypeP2 = ReadFile(10)

                                .tbAVC5_aiScale2_TypeP3.Text = ReadFile(11)
                                AVC5_aiScale2_TypeP3 = ReadFile(11)

                                .tbAVC5_aiScale2_TypeP4.Text = ReadFile(12)
                                AVC5_aiScale2_TypeP4 = ReadFile(12)

                                .tbAVC5_aiScale2_SecondaryCal1x.Text = ReadFile(13)
                                AVC5_aiScale2_SecondaryCal1x = ReadFile(13)

                                .tbAVC5_aiScale2_SecondaryCal1y.Text = ReadFile(14)
                                AVC5_aiScale2_SecondaryCal1y = ReadFile(14)

                                .tbAVC5_aiScale2_SecondaryCal2x.Text = ReadFile(15)
                                AVC5_aiScale2_SecondaryCal2x = ReadFile(15)

                                .tbAVC5_aiScale2_SecondaryCal2y.Text = ReadFile(16)
                                AVC5_aiScale2_SecondaryCal2y = ReadFile(16)

                                .tbAVC5_aiScale2_MinInput.Text = ReadFile(17)
                                AVC5_aiScale2_MinInput = ReadFile(17)

                                .tbAVC5_aiScale2_MaxInput.Text = ReadFile(18)
                                AVC5_aiScale2_MaxInput = ReadFile(18)

                            ' Same 19-field layout as scale 1, written to the scale 3 boxes and
                            ' globals.
                            Case "3"
                                ' Scale 3 begins here with the same field positions.
                                .tbAVC5_aiScale3_FullScaleInput.Text = ReadFile(2)
                                AVC5_aiScale3_FullScaleInput = ReadFile(2)

                                .tbAVC5_aiScale3_Vref.Text = ReadFile(3)
                                AVC5_aiScale3_Vref = ReadFile(3)

                                .tbAVC5_aiScale3_PrimaryCal1x.Text = ReadFile(4)
                                AVC5_aiScale3_PrimaryCal1x = ReadFile(4)

                                .tbAVC5_aiScale3_PrimaryCal1y.Text = ReadFile(5)
                                AVC5_aiScale3_PrimaryCal1y = ReadFile(5)

                                .tbAVC5_aiScale3_PrimaryCal2x.Text = ReadFile(6)
                                AVC5_aiScale3_PrimaryCal2x = ReadFile(6)

                                .tbAVC5_aiScale3_PrimaryCal2y.Text = ReadFile(7)
                                AVC5_aiScale3_PrimaryCal2y = ReadFile(7)

                                .tbAVC5_aiScale3_Type.Text = ReadFile(8)
                                AVC5_aiScale3_Type = ReadFile(8)

                                .tbAVC5_aiScale3_TypeP1.Text = ReadFile(9)
                                AVC5_aiScale3_TypeP1 = ReadFile(9)

                                .tbAVC5_aiScale3_TypeP2.Text = ReadFile(10)
                                AVC5_aiScale3_TypeP2 = ReadFile(10)

                                .tbAVC5_aiScale3_TypeP3.Text = ReadFile(11)
                                AVC5_aiScale3_TypeP3 = ReadFile(11)

                                .tbAVC5_aiScale3_TypeP4.Text = ReadFile(12)
                                AVC5_aiScale3_TypeP4 = ReadFile(12)

                                .tbAVC5_aiScale3_SecondaryCal1x.Text = ReadFile(13)
                                AVC5_aiScale3_SecondaryCal1x = ReadFile(13)

                                .tbAVC5_aiScale3_SecondaryCal1y.Text = ReadFile(14)
                                AVC5_aiScale3_SecondaryCal1y = ReadFile(14)

                                .tbAVC5_aiScale3_SecondaryCal2x.Text = ReadFile(15)
                                AVC5_aiScale3_SecondaryCal2x = ReadFile(15)

                                .tbAVC5_aiScale3_SecondaryCal2y.Text = ReadFile(16)
                                AVC5_aiScale3_SecondaryCal2y = ReadFile(16)

                                .tbAVC5_aiScale3_MinInput.Text = ReadFile(17)
                                AVC5_aiScale3_MinInput = ReadFile(17)

                                .tbAVC5_aiScale3_MaxInput.Text = ReadFile(18)
                                AVC5_aiScale3_MaxInput = ReadFile(18)

                            ' Same 19-field layout as scale 1, written to the scale 4 boxes and
                            ' globals.
                            Case "4"
                                ' Scale 4 begins here. An index of 5 or more reaches no case, and
                                ' the whole line is dropped.
                                .tbAVC5_aiScale4_FullScaleInput.Text = ReadFile(2)
                                AVC5_aiScale4_FullScaleInput = ReadFile(2)

                                .tbAVC5_aiScale4_Vref.Text = ReadFile(3)
                                AVC5_aiScale4_Vref = ReadFile(3)

                                .tbAVC5_aiScale4_PrimaryCal1x.Text = ReadFile(4)
                                AVC5_aiScale4_PrimaryCal1x = ReadFile(4)

                                .tbAVC5_aiScale4_PrimaryCal1y.Text = ReadFile(5)
                                AVC5_aiScale4_PrimaryCal1y = ReadFile(5)

                                .tbAVC5_aiScale4_PrimaryCal2x.Text = ReadFile(6)
                                AVC5_aiScale4_PrimaryCal2x = ReadFile(6)

                                .tbAVC5_aiScale4_PrimaryCal2y.Text = ReadFile(7)
                                AVC5_aiScale4_PrimaryCal2y = ReadFile(7)

                                .tbAVC5_aiScale4_Type.Text = ReadFile(8)
                                AVC5_aiScale4_Type = ReadFile(8)

                                .tbAVC5_aiScale4_TypeP1.Text = ReadFile(9)
                                AVC5_aiScale4_TypeP1 = ReadFile(9)

                                .tbAVC5_aiScale4_TypeP2.Text = ReadFile(10)
                                AVC5_aiScale4_TypeP2 = ReadFile(10)

                                .tbAVC5_aiScale4_TypeP3.Text = ReadFile(11)
                                AVC5_aiScale4_TypeP3 = ReadFile(11)

                                .tbAVC5_aiScale4_TypeP4.Text = ReadFile(12)
                                AVC5_aiScale4_TypeP4 = ReadFile(12)

                                .tbAVC5_aiScale4_SecondaryCal1x.Text = ReadFile(13)
                                AVC5_aiScale4_SecondaryCal1x = ReadFile(13)

                                .tbAVC5_aiScale4_SecondaryCal1y.Text = ReadFile(14)
                                AVC5_aiScale4_SecondaryCal1y = ReadFile(14)

                                .tbAVC5_aiScale4_SecondaryCal2x.Text = ReadFile(15)
                                AVC5_aiScale4_SecondaryCal2x = ReadFile(15)

                                .tbAVC5_aiScale4_SecondaryCal2y.Text = ReadFile(16)
                                AVC5_aiScale4_SecondaryCal2y = ReadFile(16)

                                .tbAVC5_aiScale4_MinInput.Text = ReadFile(17)
                                AVC5_aiScale4_MinInput = ReadFile(17)

                                .tbAVC5_aiScale4_MaxInput.Text = ReadFile(18)
                                AVC5_aiScale4_MaxInput = ReadFile(18)

                        End Select


                    ElseIf ReadFile(0).Contains("aoScale") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFile(1) = ReadFile(1).Trim

                        ' After the index, the layout is: full-scale output, calibration points
                        ' 1x, 1y, 2x, 2y, minimum output and maximum output. That is 9 fields
                        ' counting the key. Indexes outside 1 to 4 are ignored.
                        Select Case ReadFile(1)
                            ' After Trim this is an exact text match, so "01" or "1.0" reach no
                            ' case here, unlike the numeric match used for cavSetName.
                            Case "1"
                                ' The index itself is shown and stored as the scale value, so this
                                ' box always reads 1 after such a line. The same holds for scales
                                ' 2 to 4 with their own numbers.
                                .tbAVC5_aoScale1.Text = ReadFile(1)
                                AVC5_aoScale1 = ReadFile(1)

                                ' Field 2 is the first real value. "aoScale=1,10,0,0,10,10,0,10"
                                ' gives full-scale output 10, calibration points (0,0) and
                                ' (10,10), minimum 0 and maximum 10.
                                .tbAVC5_aoScale1FullScaleOutput.Text = ReadFile(2)
                                AVC5_aoScale1FullScaleOutput = ReadFile(2)

                                .tbAVC5_aoScale1Cal1x.Text = ReadFile(3)
                                AVC5_aoScale1Cal1x = ReadFile(3)

                                .tbAVC5_aoScale1Cal1y.Text = ReadFile(4)
                                AVC5_aoScale1Cal1y = ReadFile(4)

                                .tbAVC5_aoScale1Cal2x.Text = ReadFile(5)
                                AVC5_aoScale1Cal2x = ReadFile(5)

                                .tbAVC5_aoScale1Cal2y.Text = ReadFile(6)
                                AVC5_aoScale1Cal2y = ReadFile(6)

                                .tbAVC5_aoScale1MinOutput.Text = ReadFile(7)
                                AVC5_aoScale1MinOutput = ReadFile(7)

                                ' Field 8 is the last one read. A line with eight fields stops
                                ' here and leaves the maximum output as it was.
                                .tbAVC5_aoScale1MaxOutput.Text = ReadFile(8)
                                AVC5_aoScale1Maxoutput = ReadFile(8)

                            Case "2"
                                ' Same nine-field layout as scale 1.
                                .tbAVC5_aoScale2.Text = ReadFile(1)
                                AVC5_aoScale2 = ReadFile(1)

                                .tbAVC5_aoScale2FullScaleOutput.Text = ReadFile(2)
                                AVC5_aoScale2FullScaleOutput = ReadFile(2)

                                .tbAVC5_aoScale2Cal1x.Text = ReadFile(3)
                                AVC5_aoScale2Cal1x = ReadFile(3)

                                .tbAVC5_aoScale2Cal1y.Text = ReadFile(4)
                                AVC5_aoScale2Cal1y = ReadFile(4)

                                .tbAVC5_aoScale2Cal2x.Text = ReadFile(5)
                                AVC5_aoScale2Cal2x = ReadFile(5)

                                .tbAVC5_aoScale2Cal2y.Text = ReadFile(6)
                                AVC5_aoScale2Cal2y = ReadFile(6)

                                .tbAVC5_aoScale2MinOutput.Text = ReadFile(7)
                                AVC5_aoScale2MinOutput = ReadFile(7)

                                .tbAVC5_aoScale2MaxOutput.Text = ReadFile(8)
                                AVC5_aoScale2Maxoutput = ReadFile(8)

                            Case "3"
                                ' Same nine-field layout as scale 1.
                                .tbAVC5_aoScale3.Text = ReadFile(1)
                                AVC5_aoScale3 = ReadFile(1)

                                .tbAVC5_aoScale3FullScaleOutput.Text = ReadFile(2)
                                AVC5_aoScale3FullScaleOutput = ReadFile(2)

                                .tbAVC5_aoScale3Cal1x.Text = ReadFile(3)
                                AVC5_aoScale3Cal1x = ReadFile(3)

                                .tbAVC5_aoScale3Cal1y.Text = ReadFile(4)
                                AVC5_aoScale3Cal1y = ReadFile(4)

                                .tbAVC5_aoScale3Cal2x.Text = ReadFile(5)
                                AVC5_aoScale3Cal2x = ReadFile(5)

                                .tbAVC5_aoScale3Cal2y.Text = ReadFile(6)
                                AVC5_aoScale3Cal2y = ReadFile(6)

                                .tbAVC5_aoScale3MinOutput.Text = ReadFile(7)
                                AVC5_aoScale3MinOutput = ReadFile(7)

                                .tbAVC5_aoScale3MaxOutput.Text = ReadFile(8)
                                AVC5_aoScale3Maxoutput = ReadFile(8)

                            Case "4"
                                ' Same nine-field layout as scale 1. Any index other than 1 to 4
                                ' leaves every aoScale box untouched.
                                .tbAVC5_aoScale4.Text = ReadFile(1)
                                AVC5_aoScale4 = ReadFile(1)

                                .tbAVC5_aoScale4FullScaleOutput.Text = ReadFile(2)
                                AVC5_aoScale4FullScaleOutput = ReadFile(2)

                                .tbAVC5_aoScale4Cal1x.Text = ReadFile(3)
                                AVC5_aoScale4Cal1x = ReadFile(3)

                                .tbAVC5_aoScale4Cal1y.Text = ReadFile(4)
                                AVC5_aoScale4Cal1y = ReadFile(4)

                                .tbAVC5_aoScale4Cal2x.Text = ReadFile(5)
                                AVC5_aoScale4Cal2x = ReadFile(5)

                                .tbAVC5_aoScale4Cal2y.Text = ReadFile(6)
                                AVC5_aoScale4Cal2y = ReadFile(6)

                                .tbAVC5_aoScale4MinOutput.Text = ReadFile(7)
                                AVC5_aoScale4MinOutput = ReadFile(7)

                                .tbAVC5_aoScale4MaxOutput.Text = ReadFile(8)
                                AVC5_aoScale4Maxoutput = ReadFile(8)

                        End Select
                    ElseIf ReadFile(0).Contains("aoCfg") Then

#Region "ao Cfg"
                        'trim the text field before scanning to prevent carriage returns
                        ReadFile(1) = ReadFile(1).Trim

                        ' After the index, the layout is units, mode and user setting. As with
                        ' aoScale, the index itself is stored as the config value, so each box
                        ' reads its own number.
                        Select Case ReadFile(1)
                            ' For "aoCfg=2,u,m,s", the trimmed index picks Case "2". Units u, mode
                            ' m and user setting s then fill the config 2 boxes.
                            Case "1"
                                .tbAVC5_AoCfg1.Text = ReadFile(1)
                                AVC5_AoCfg1 = ReadFile(1)

                                .tbAVC5_AoCfg1Units.Text = ReadFile(2)
                                AVC5_AoCfg1Units = ReadFile(2)

                                .tbAVC5_AoCfg1Mode.Text = ReadFile(3)
                                AVC5_AoCfg1Mode = ReadFile(3)

                                ' The user setting in field 4 is the last value. A four-field line
                                ' sets the index, units and mode, then stops here.
                                .tbAVC5_AoCfg1UserSetting.Text = ReadFile(4)
                                AVC5_AoCfg1UserSetting = ReadFile(4)

                            Case "2"
                                ' Same four-field layout as config 1.
                                .tbAVC5_AoCfg2.Text = ReadFile(1)
                                AVC5_AoCfg2 = ReadFile(1)

                                .tbAVC5_AoCfg2Units.Text = ReadFile(2)
                                AVC5_AoCfg2Units = ReadFile(2)

                                .tbAVC5_AoCfg2Mode.Text = ReadFile(3)
                                AVC5_AoCfg2Mode = ReadFile(3)

                                .tbAVC5_AoCfg2UserSetting.Text = ReadFile(4)
                                AVC5_AoCfg2UserSetting = ReadFile(4)

                            Case "3"
                                ' Same four-field layout as config 1.
                                .tbAVC5_AoCfg3.Text = ReadFile(1)
                                AVC5_AoCfg3 = ReadFile(1)

                                .tbAVC5_AoCfg3Units.Text = ReadFile(2)
                                AVC5_AoCfg3Units = ReadFile(2)

                                .tbAVC5_AoCfg3Mode.Text = ReadFile(3)
                                AVC5_AoCfg3Mode = ReadFile(3)

                                .tbAVC5_AoCfg3UserSetting.Text = ReadFile(4)
                                AVC5_AoCfg3UserSetting = ReadFile(4)

                            Case "4"
                                ' Same four-field layout as config 1.
                                .tbAVC5_AoCfg4.Text = ReadFile(1)
                                AVC5_AoCfg4 = ReadFile(1)

                                .tbAVC5_AoCfg4Units.Text = ReadFile(2)
                                AVC5_AoCfg4Units = ReadFile(2)

                                .tbAVC5_AoCfg4Mode.Text = ReadFile(3)
                                AVC5_AoCfg4Mode = ReadFile(3)

                                .tbAVC5_AoCfg4UserSetting.Text = ReadFile(4)
                                AVC5_AoCfg4UserSetting = ReadFile(4)
                        End Select
#End Region

                    ElseIf ReadFile(0).Contains("diCfg") Then

#Region "di cfg"
                        'trim the text field before scanning to prevent carriage returns
                        ReadFile(1) = ReadFile(1).Trim

                        ' Digital inputs are numbered 0 and 1, not 1 to 4 as the analog channels
                        ' are. After the index, the layout is active-to-inactive delay,
                        ' inactive-to-active delay, enable flag and LCD message. An LCD message
                        ' containing a comma or an equals sign is split, and only its first part
                        ' is kept.
                        Select Case ReadFile(1)
                            Case "0"

                                ' For "diCfg=0,5,10,1,Open", the active-to-inactive delay is 5,
                                ' the inactive-to-active delay is 10, enable is 1 and the message
                                ' is Open.
                                .tbAVC5_diCfg0ActiveInactiveDelay.Text = ReadFile(2)
                                AVC5_diCfg0ActiveInactiveDelay = ReadFile(2)

                                .tbAVC5_diCfg0InactiveActiveDelay.Text = ReadFile(3)
                                AVC5_diCfg0InactiveActiveDelay = ReadFile(3)

                                .tbAVC5_diCfg0Enabled.Text = ReadFile(4)
                                AVC5_diCfg0Enable = ReadFile(4)

                                ' The message in field 5 is the last value read. Text after a
                                ' comma inside the message lands in field 6, and this branch never
                                ' reads it.
                                .tbAVC5_diCfg0LcdMessage.Text = ReadFile(5)
                                AVC5_diCfg0LcdMessage = ReadFile(5)

                            Case "1"
                                ' Digital input 1 uses the same layout as input 0. Index "2" or
                                ' above matches nothing.
                                .tbAVC5_diCfg1ActiveInactiveDelay.Text = ReadFile(2)
                                AVC5_diCfg1ActiveInactiveDelay = ReadFile(2)

                                .tbAVC5_diCfg1InactiveActiveDelay.Text = ReadFile(3)
                                AVC5_diCfg1InactiveActiveDelay = ReadFile(3)

                                .tbAVC5_diCfg1Enabled.Text = ReadFile(4)
                                AVC5_diCfg1Enable = ReadFile(4)

                                .tbAVC5_diCfg1LcdMessage.Text = ReadFile(5)
                                AVC5_diCfg1LcdMessage = ReadFile(5)

                        End Select
#End Region
                    ElseIf ReadFile(0).Contains("cavSet") Then
                        ' Reached only by keys that contain cavSet but not cavSetName, because the
                        ' cavSetName test comes earlier.
                        .tbAVC5_cavSet1.Text = ReadFile(1)
                        AVC5_cavSet1 = ReadFile(1)
                        .tbAVC5_cavSet2.Text = ReadFile(2)
                        AVC5_cavSet2 = ReadFile(2)
                        .tbAVC5_cavSet3.Text = ReadFile(3)
                        AVC5_cavSet3 = ReadFile(3)
                        .tbAVC5_cavSet4.Text = ReadFile(4)
                        AVC5_cavSet4 = ReadFile(4)
#Region "dokiCal"
                    ElseIf ReadFile(0).Contains("doKiCal") Then
                        ' No index field. Low Dp, low integral, high Dp, high integral and filter
                        ' sit in fields 1 to 5.
                        .tbAVC5_KiCalLowDp.Text = ReadFile(1)
                        AVC5_KiCalLowDp = ReadFile(1)

                        .tbAVC5_KiCalLowIntegral.Text = ReadFile(2)
                        AVC5_KiCalLowIntegral = ReadFile(2)

                        .tbAVC5_KiCalHighDp.Text = ReadFile(3)
                        AVC5_KiCalHighDp = ReadFile(3)

                        .tbAVC5_KiCalHighIntegral.Text = ReadFile(4)
                        AVC5_KiCalHighIntegral = ReadFile(4)

                        .tbAVC5_KiCalFilter.Text = ReadFile(5)
                        AVC5_KiCalFilter = ReadFile(5)
#End Region
#Region "doKpCal"
                    ElseIf ReadFile(0).Contains("doKpCal") Then
                        ' Same five-field layout as doKiCal: low Dp, low integral, high Dp, high
                        ' integral, then filter.
                        .tbAVC5_KpCalLowDp.Text = ReadFile(1)
                        AVC5_KpCalLowDp = ReadFile(1)
                        .tbAVC5_KpCalLowIntegral.Text = ReadFile(2)
                        AVC5_KpCalLowIntegral = ReadFile(2)

                        .tbAVC5_KpCalHighDp.Text = ReadFile(3)
                        AVC5_KpCalHighDp = ReadFile(3)

                        .tbAVC5_KpCalHighIntegral.Text = ReadFile(4)
                        AVC5_KpCalHighIntegral = ReadFile(4)

                        ' The filter in field 5 is the last value on a doKpCal line.
                        .tbAVC5_KpCalFilter.Text = ReadFile(5)
                        AVC5_KpCalFilter = ReadFile(5)

#End Region
#Region "doSet"
                    ElseIf ReadFile(0).Contains("doSet") Then
                        ' No index field. Six values sit in fields 1 to 6.
                        .tbAVC5_doSetValue.Text = ReadFile(1)
                        AVC5_doSetValue = ReadFile(1)

                        .tbAVC5_doSetMinVolHighFvDevPercent.Text = ReadFile(2)
                        AVC5_doSetMinVolHighFvDevPercent = ReadFile(2)

                        .tbAVC5_doSetMinVolHighFvTimeout.Text = ReadFile(3)
                        AVC5_doSetMinVolHighFvTimeout = ReadFile(3)

                        .tbAVC5_doSetReBeepIntervalMins.Text = ReadFile(4)
                        AVC5_doSetReBeepIntervalMins = ReadFile(4)

                        .tbAVC5_doSetReBeepExpMins.Text = ReadFile(5)
                        AVC5_doSetReBeepExpMins = ReadFile(5)

                        ' The LED color in field 6 is the last value. A line with six fields sets
                        ' the first five and stops here.
                        .tbAVC5_doSetSashClosedLedColor.Text = ReadFile(6)
                        AVC5_doSetSashClosedLedColor = ReadFile(6)
#End Region
#Region "vavCfg"
                    ElseIf ReadFile(0).Contains("vavCfg") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFile(1) = ReadFile(1).Trim

                        ' In the saved file, all 29 values for one config sit on a single line
                        ' after the index, in fields 2 to 30. The order is setpoint, minimum
                        ' volume and maximum volume; then five groups of five for Cfm alarm, Cfm
                        ' deviation alarm, Fv alarm, Fv deviation alarm and sash position alarm,
                        ' each as in delay, out delay, lower limit, upper limit, enable; then
                        ' relay inverted last. The factory data spreads the same values over one
                        ' line per group.
                        Select Case ReadFile(1)
                            ' Configs are numbered 0 to 3. Any other index is ignored.
                            Case "0"
                                ' The setpoint comes straight from field 2. A factory-style line
                                ' such as "vavCfg=0,set,a,b,c" in a user file would therefore put
                                ' the word set into the setpoint box and shift every later value
                                ' by one.
                                .tbAVC5_vavCfg0Setpoint.Text = ReadFile(2)
                                AVC5_vavCfg0Setpoint = ReadFile(2)

                                .tbAVC5_vavCfg0CfmMinVol.Text = ReadFile(3)
                                AVC5_vavCfg0CfmMinVol = ReadFile(3)

                                .tbAVC5_vavCfg0CfmMaxVol.Text = ReadFile(4)
                                AVC5_vavCfg0CfmMaxVol = ReadFile(4)

                                ' The Cfm alarm group takes fields 5 to 9 in this order: in delay,
                                ' out delay, lower limit, upper limit, enable.
                                .tbAVC5_vavCfg0CfmAlarmInDelay.Text = ReadFile(5)
                                AVC5_vavCfg0CfmAlarmInDelay = ReadFile(5)

                                .tbAVC5_vavCfg0CfmAlarmOutDelay.Text = ReadFile(6)
                                AVC5_vavCfg0CfmAlarmOutDelay = ReadFile(6)

                                .tbAVC5_vavCfg0CfmAlarmLowerLimit.Text = ReadFile(7)
                                AVC5_vavCfg0CfmAlarmLowerLimit = ReadFile(7)

                                .tbAVC5_vavCfg0CfmAlarmUpperLimit.Text = ReadFile(8)
                                AVC5_vavCfg0CfmAlarmUpperLimit = ReadFile(8)

                                .tbAVC5_vavCfg0CfmAlarmEnable.Text = ReadFile(9)
                                AVC5_vavCfg0CfmAlarmEnable = ReadFile(9)

                                ' The Cfm deviation group takes fields 10 to 14 in the same
                                ' five-value order.
                                .tbAVC5_vavCfg0CfmDevAlarmInDelay.Text = ReadFile(10)
                                AVC5_vavCfg0CfmDevAlarmInDelay = ReadFile(10)

                                .tbAVC5_vavCfg0CfmDevAlarmOutDelay.Text = ReadFile(11)
                                AVC5_vavCfg0CfmDevAlarmOutDelay = ReadFile(11)

                                .tbAVC5_vavCfg0CfmDevAlarmLowerLimit.Text = ReadFile(12)
                                AVC5_vavCfg0CfmDevAlarmLowerLimit = ReadFile(12)

                                .tbAVC5_vavCfg0CfmDevAlarmUpperLimit.Text = ReadFile(13)
                                AVC5_vavCfg0CfmDevAlarmUpperLimit = ReadFile(13)

                                .tbAVC5_vavCfg0CfmDevAlarmEnabled.Text = ReadFile(14)
                                AVC5_vavCfg0CfmDevAlarmEnable = ReadFile(14)

                                ' The Fv alarm group takes fields 15 to 19.
                                .tbAVC5_vavCfg0FvAlarmInDelay.Text = ReadFile(15)
                                AVC5_vavCfg0FvAlarmInDelay = ReadFile(15)

                                .tbAVC5_vavCfg0FvAlarmOutDelay.Text = ReadFile(16)
                                AVC5_vavCfg0FvAlarmOutDelay = ReadFile(16)

                                .tbAVC5_vavCfg0FvAlarmLowerLimit.Text = ReadFile(17)
                                AVC5_vavCfg0FvAlarmLowerLimit = ReadFile(17)

                                .tbAVC5_vavCfg0FvAlarmUpperLimit.Text = ReadFile(18)
                                AVC5_vavCfg0FvAlarmUpperLimit = ReadFile(18)

                                .tbAVC5_vavCfg0FvAlarmEnabled.Text = ReadFile(19)
                                AVC5_vavCfg0FvAlarmEnable = ReadFile(19)

                                ' The Fv deviation group takes fields 20 to 24.
                                .tbAVC5_vavCfg0FvDevAlarmInDelay.Text = ReadFile(20)
                                AVC5_vavCfg0FvDevAlarmInDelay = ReadFile(20)

                                .tbAVC5_vavCfg0FvDevAlarmOutDelay.Text = ReadFile(21)
                                AVC5_vavCfg0FvDevAlarmOutDelay = ReadFile(21)

                                .tbAVC5_vavCfg0FvDevAlarmLowerLimit.Text = ReadFile(22)
                                AVC5_vavCfg0FvDevAlarmLowerLimit = ReadFile(22)

                                .tbAVC5_vavCfg0FvDevAlarmUpperLimit.Text = ReadFile(23)
                                AVC5_vavCfg0FvDevAlarmUpperLimit = ReadFile(23)

                                .tbAVC5_vavCfg0FvDevAlarmEnabled.Text = ReadFile(24)
                                AVC5_vavCfg0FvDevAlarmEnable = ReadFile(24)

                                ' The sash position group takes fields 25 to 29.
                                .tbAVC5_vavCfg0SashPositionAlarmInDelay.Text = ReadFile(25)
                                AVC5_vavCfg0SashPositionAlarmIndelay = ReadFile(25)

                                .tbAVC5_vavCfg0SashPositionAlarmOutDelay.Text = ReadFile(26)
                                AVC5_vavCfg0SashPositionAlarmOutDelay = ReadFile(26)

                                .tbAVC5_vavCfg0SashPositionAlarmLowerLimit.Text = ReadFile(27)
                                AVC5_vavCfg0SashPositionAlarmLowerLimit = ReadFile(27)

                                .tbAVC5_vavCfg0SashPositionAlarmUpperLimit.Text = ReadFile(28)
                                AVC5_vavCfg0SashPositionAlarmUpperLimit = ReadFile(28)

                                .tbAVC5_vavCfg0SashPositionAlarmEnabled.Text = ReadFile(29)
                                AVC5_vavCfg0SashPositinAlarmEnable = ReadFile(29)

                                ' Relay inverted at field 30 needs a 31-field line. A line one
                                ' field short sets everything before it and leaves relay inverted
                                ' untouched.
                                .tbAVC5_vavCfg0RelayInverted.Text = ReadFile(30)
                                AVC5_vavCfg0RelayInverted = ReadFile(30)

                            Case "1"
                                ' Config 1 uses the same 29-value layout as config 0, from field 2
                                ' to field 30.
                                .tbAVC5_vavCfg1Setpoint.Text = ReadFile(2)
                                AVC5_vavCfg1Setpoint = ReadFile(2)

                                .tbAVC5_vavCfg1CfmMinVol.Text = ReadFile(3)
                                AVC5_vavCfg1CfmMinVol = ReadFile(3)

                                .tbAVC5_vavCfg1CfmMaxVol.Text = ReadFile(4)
                                AVC5_vavCfg1CfmMaxVol = ReadFile(4)

                                .tbAVC5_vavCfg1CfmAlarmInDelay.Text = ReadFile(5)
                                AVC5_vavCfg1CfmAlarmInDelay = ReadFile(5)

                                .tbAVC5_vavCfg1CfmAlarmOutDelay.Text = ReadFile(6)
                                AVC5_vavCfg1CfmAlarmOutDelay = ReadFile(6)

                                .tbAVC5_vavCfg1CfmAlarmLowerLimit.Text = ReadFile(7)
                                AVC5_vavCfg1CfmAlarmLowerLimit = ReadFile(7)

                                .tbAVC5_vavCfg1CfmAlarmUpperLimit.Text = ReadFile(8)
                                AVC5_vavCfg1CfmAlarmUpperLimit = ReadFile(8)

                                .tbAVC5_vavCfg1CfmAlarmEnabled.Text = ReadFile(9)
                                AVC5_vavCfg1CfmAlarmEnable = ReadFile(9)

                                .tbAVC5_vavCfg1CfmDevAlarmInDelay.Text = ReadFile(10)
                                AVC5_vavCfg1CfmDevAlarmInDelay = ReadFile(10)

                                .tbAVC5_vavCfg1CfmDevAlarmOutDelay.Text = ReadFile(11)
                                AVC5_vavCfg1CfmDevAlarmOutDelay = ReadFile(11)

                                .tbAVC5_vavCfg1CfmDevAlarmLowerLimit.Text = ReadFile(12)
                                AVC5_vavCfg1CfmDevAlarmLowerLimit = ReadFile(12)

                                .tbAVC5_vavCfg1CfmDevAlarmUpperLimit.Text = ReadFile(13)
                                AVC5_vavCfg1CfmDevAlarmUpperLimit = ReadFile(13)

                                .tbAVC5_vavCfg1CfmDevAlarmEnabled.Text = ReadFile(14)
                                AVC5_vavCfg1CfmDevAlarmEnable = ReadFile(14)

                                .tbAVC5_vavCfg1FvAlarmInDelay.Text = ReadFile(15)
                                AVC5_vavCfg1FvAlarmInDelay = ReadFile(15)

                                .tbAVC5_vavCfg1FvAlarmOutDelay.Text = ReadFile(16)
                                AVC5_vavCfg1FvAlarmOutDelay = ReadFile(16)

                                .tbAVC5_vavCfg1FvAlarmLowerLimit.Text = ReadFile(17)
                                AVC5_vavCfg1FvAlarmLowerLimit = ReadFile(17)

                                .tbAVC5_vavCfg1FvAlarmUpperLimit.Text = ReadFile(18)
                                AVC5_vavCfg1FvAlarmUpperLimit = ReadFile(18)

                                .tbAVC5_vavCfg1FvAlarmEnabled.Text = ReadFile(19)
                                AVC5_vavCfg1FvAlarmEnable = ReadFile(19)

                                .tbAVC5_vavCfg1FvDevAlarmInDelay.Text = ReadFile(20)
                                AVC5_vavCfg1FvDevAlarmInDelay = ReadFile(20)

                                .tbAVC5_vavCfg1FvDevAlarmOutDelay.Text = ReadFile(21)
                                AVC5_vavCfg1FvDevAlarmOutDelay = ReadFile(21)

                                .tbAVC5_vavCfg1FvDevAlarmLowerLimit.Text = ReadFile(22)
                                AVC5_vavCfg1FvDevAlarmLowerLimit = ReadFile(22)

                                .tbAVC5_vavCfg1FvDevAlarmUpperLimit.Text = ReadFile(23)
                                AVC5_vavCfg1FvDevAlarmUpperLimit = ReadFile(23)

                                .tbAVC5_vavCfg1FvDevAlarmEnabled.Text = ReadFile(24)
                                AVC5_vavCfg1FvDevAlarmEnable = ReadFile(24)

                                .tbAVC5_vavCfg1SashPositionAlarmInDelay.Text = ReadFile(25)
                                AVC5_vavCfg1SashPositionAlarmIndelay = ReadFile(25)

                                .tbAVC5_vavCfg1SashPositionAlarmOutDelay.Text = ReadFile(26)
                                AVC5_vavCfg1SashPositionAlarmOutDelay = ReadFile(26)

                                .tbAVC5_vavCfg1SashPositionAlarmLowerLimit.Text = ReadFile(27)
                                AVC5_vavCfg1SashPositionAlarmLowerLimit = ReadFile(27)

                                .tbAVC5_vavCfg1SashPositionAlarmUpperLimit.Text = ReadFile(28)
                                AVC5_vavCfg1SashPositionAlarmUpperLimit = ReadFile(28)

                                .tbAVC5_vavCfg1SashPositionAlarmEnabled.Text = ReadFile(29)
                                AVC5_vavCfg1SashPositinAlarmEnable = ReadFile(29)

                                .tbAVC5_vavCfg1RelayInverted.Text = ReadFile(30)
                                AVC5_vavCfg1RelayInverted = ReadFile(30)

                            Case "2"
                                ' Config 2 uses the same 29-value layout as config 0.
                                .tbAVC5_vavCfg2Setpoint.Text = ReadFile(2)
                                AVC5_vavCfg2Setpoint = ReadFile(2)

                                .tbAVC5_vavCfg2CfmMinVol.Text = ReadFile(3)
                                AVC5_vavCfg2CfmMinVol = ReadFile(3)

                                .tbAVC5_vavCfg2CfmMaxVol.Text = ReadFile(4)
                                AVC5_vavCfg2CfmMaxVol = ReadFile(4)

                                .tbAVC5_vavCfg2CfmAlarmInDelay.Text = ReadFile(5)
                                AVC5_vavCfg2CfmAlarmInDelay = ReadFile(5)

                                .tbAVC5_vavCfg2CfmAlarmOutDelay.Text = ReadFile(6)
                                AVC5_vavCfg2CfmAlarmOutDelay = ReadFile(6)

                                .tbAVC5_vavCfg2CfmAlarmLowerLimit.Text = ReadFile(7)
                                AVC5_vavCfg2CfmAlarmLowerLimit = ReadFile(7)

                                .tbAVC5_vavCfg2CfmAlarmUpperLimit.Text = ReadFile(8)
                                AVC5_vavCfg2CfmAlarmUpperLimit = ReadFile(8)

                                .tbAVC5_vavCfg2CfmAlarmEnabled.Text = ReadFile(9)
                                AVC5_vavCfg2CfmAlarmEnable = ReadFile(9)

                                .tbAVC5_vavCfg2CfmDevAlarmInDelay.Text = ReadFile(10)
                                AVC5_vavCfg2CfmDevAlarmInDelay = ReadFile(10)

                                .tbAVC5_vavCfg2CfmDevAlarmOutDelay.Text = ReadFile(11)
                                AVC5_vavCfg2CfmDevAlarmOutDelay = ReadFile(11)

                                .tbAVC5_vavCfg2CfmDevAlarmLowerLimit.Text = ReadFile(12)
                                AVC5_vavCfg2CfmDevAlarmLowerLimit = ReadFile(12)

                                .tbAVC5_vavCfg2CfmDevAlarmUpperLimit.Text = ReadFile(13)
                                AVC5_vavCfg2CfmDevAlarmUpperLimit = ReadFile(13)

                                .tbAVC5_vavCfg2CfmDevAlarmEnabled.Text = ReadFile(14)
                                AVC5_vavCfg2CfmDevAlarmEnable = ReadFile(14)

                                .tbAVC5_vavCfg2FvAlarmInDelay.Text = ReadFile(15)
                                AVC5_vavCfg2FvAlarmInDelay = ReadFile(15)

                                .tbAVC5_vavCfg2FvAlarmOutDelay.Text = ReadFile(16)
                                AVC5_vavCfg2FvAlarmOutDelay = ReadFile(16)

                                .tbAVC5_vavCfg2FvAlarmLowerLimit.Text = ReadFile(17)
                                AVC5_vavCfg2FvAlarmLowerLimit = ReadFile(17)

                                .tbAVC5_vavCfg2FvAlarmUpperLimit.Text = ReadFile(18)
                                AVC5_vavCfg2FvAlarmUpperLimit = ReadFile(18)

                                .tbAVC5_vavCfg2FvAlarmEnabled.Text = ReadFile(19)
                                AVC5_vavCfg2FvAlarmEnable = ReadFile(19)

                                .tbAVC5_vavCfg2FvDevAlarmInDelay.Text = ReadFile(20)
                                AVC5_vavCfg2FvDevAlarmInDelay = ReadFile(20)

                                .tbAVC5_vavCfg2FvDevAlarmOutDelay.Text = ReadFile(21)
                                AVC5_vavCfg2FvDevAlarmOutDelay = ReadFile(21)

                                .tbAVC5_vavCfg2FvDevAlarmLowerLimit.Text = ReadFile(22)
                                AVC5_vavCfg2FvDevAlarmLowerLimit = ReadFile(22)

                                .tbAVC5_vavCfg2FvDevAlarmUpperLimit.Text = ReadFile(23)
                                AVC5_vavCfg2FvDevAlarmUpperLimit = ReadFile(23)

                                .tbAVC5_vavCfg2FvDevAlarmEnabled.Text = ReadFile(24)
                                AVC5_vavCfg2FvDevAlarmEnable = ReadFile(24)

                                .tbAVC5_vavCfg2SashPositionAlarmInDelay.Text = ReadFile(25)
                                AVC5_vavCfg2SashPositionAlarmIndelay = ReadFile(25)

                                .tbAVC5_vavCfg2SashPositionAlarmOutDelay.Text = ReadFile(26)
                                AVC5_vavCfg2SashPositionAlarmOutDelay = ReadFile(26)

                                .tbAVC5_vavCfg2SashPositionAlarmLowerLimit.Text = ReadFile(27)
                                AVC5_vavCfg2SashPositionAlarmLowerLimit = ReadFile(27)

                                .tbAVC5_vavCfg2SashPositionAlarmUpperLimit.Text = ReadFile(28)
                                AVC5_vavCfg2SashPositionAlarmUpperLimit = ReadFile(28)

                                .tbAVC5_vavCfg2SashPositionAlarmEnabled.Text = ReadFile(29)
                                AVC5_vavCfg2SashPositinAlarmEnable = ReadFile(29)

                                .tbAVC5_vavCfg2RelayInverted.Text = ReadFile(30)
                                AVC5_vavCfg2RelayInverted = ReadFile(30)

                            Case "3"
                                ' Config 3 uses the same layout. Index 4 or above reaches no case,
                                ' and the line is ignored.
                                .tbAVC5_vavCfg3Setpoint.Text = ReadFile(2)
                                AVC5_vavCfg3Setpoint = ReadFile(2)

                                .tbAVC5_vavCfg3CfmMinVol.Text = ReadFile(3)
                                AVC5_vavCfg3CfmMinVol = ReadFile(3)

                                .tbAVC5_vavCfg3CfmMaxVol.Text = ReadFile(4)
                                AVC5_vavCfg3CfmMaxVol = ReadFile(4)

                                .tbAVC5_vavCfg3CfmAlarmInDelay.Text = ReadFile(5)
                                AVC5_vavCfg3CfmAlarmInDelay = ReadFile(5)

                                .tbAVC5_vavCfg3CfmAlarmOutDelay.Text = ReadFile(6)
                                AVC5_vavCfg3CfmAlarmOutDelay = ReadFile(6)

                                .tbAVC5_vavCfg3CfmAlarmLowerLimit.Text = ReadFile(7)
                                AVC5_vavCfg3CfmAlarmLowerLimit = ReadFile(7)

                                .tbAVC5_vavCfg3CfmAlarmUpperLimit.Text = ReadFile(8)
                                AVC5_vavCfg3CfmAlarmUpperLimit = ReadFile(8)

                                .tbAVC5_vavCfg3CfmAlarmEnabled.Text = ReadFile(9)
                                AVC5_vavCfg3CfmAlarmEnable = ReadFile(9)

                                .tbAVC5_vavCfg3CfmDevAlarmInDelay.Text = ReadFile(10)
                                AVC5_vavCfg3CfmDevAlarmInDelay = ReadFile(10)

                                .tbAVC5_vavCfg3CfmDevAlarmOutDelay.Text = ReadFile(11)
                                AVC5_vavCfg3CfmDevAlarmOutDelay = ReadFile(11)

                                .tbAVC5_vavCfg3CfmDevAlarmLowerLimit.Text = ReadFile(12)
                                AVC5_vavCfg3CfmDevAlarmLowerLimit = ReadFile(12)

                                .tbAVC5_vavCfg3CfmDevAlarmUpperLimit.Text = ReadFile(13)
                                AVC5_vavCfg3CfmDevAlarmUpperLimit = ReadFile(13)

                                .tbAVC5_vavCfg3CfmDevAlarmEnabled.Text = ReadFile(14)
                                AVC5_vavCfg3CfmDevAlarmEnable = ReadFile(14)

                                .tbAVC5_vavCfg3FvAlarmInDelay.Text = ReadFile(15)
                                AVC5_vavCfg3FvAlarmInDelay = ReadFile(15)

                                .tbAVC5_vavCfg3FvAlarmOutDelay.Text = ReadFile(16)
                                AVC5_vavCfg3FvAlarmOutDelay = ReadFile(16)

                                .tbAVC5_vavCfg3FvAlarmLowerLimit.Text = ReadFile(17)
                                AVC5_vavCfg3FvAlarmLowerLimit = ReadFile(17)

                                .tbAVC5_vavCfg3FvAlarmUpperLimit.Text = ReadFile(18)
                                AVC5_vavCfg3FvAlarmUpperLimit = ReadFile(18)

                                .tbAVC5_vavCfg3FvAlarmEnabled.Text = ReadFile(19)
                                AVC5_vavCfg3FvAlarmEnable = ReadFile(19)

                                .tbAVC5_vavCfg3FvDevAlarmInDelay.Text = ReadFile(20)
                                AVC5_vavCfg3FvDevAlarmInDelay = ReadFile(20)

                                .tbAVC5_vavCfg3FvDevAlarmOutDelay.Text = ReadFile(21)
                                AVC5_vavCfg3FvDevAlarmOutDelay = ReadFile(21)

                                .tbAVC5_vavCfg3FvDevAlarmLowerLimit.Text = ReadFile(22)
                                AVC5_vavCfg3FvDevAlarmLowerLimit = ReadFile(22)

                                .tbAVC5_vavCfg3FvDevAlarmUpperLimit.Text = ReadFile(23)
                                AVC5_vavCfg3FvDevAlarmUpperLimit = ReadFile(23)

                                .tbAVC5_vavCfg3FvDevAlarmEnabled.Text = ReadFile(24)
                                AVC5_vavCfg3FvDevAlarmEnable = ReadFile(24)

                                .tbAVC5_vavCfg3SashPositionAlarmInDelay.Text = ReadFile(25)
                                AVC5_vavCfg3SashPositionAlarmIndelay = ReadFile(25)

                                .tbAVC5_vavCfg3SashPositionAlarmOutDelay.Text = ReadFile(26)
                                AVC5_vavCfg3SashPositionAlarmOutDelay = ReadFile(26)

                                .tbAVC5_vavCfg3SashPositionAlarmLowerLimit.Text = ReadFile(27)
                                AVC5_vavCfg3SashPositionAlarmLowerLimit = ReadFile(27)

                                .tbAVC5_vavCfg3SashPositionAlarmUpperLimit.Text = ReadFile(28)
                                AVC5_vavCfg3SashPositionAlarmUpperLimit = ReadFile(28)

                                .tbAVC5_vavCfg3SashPositionAlarmEnabled.Text = ReadFile(29)
                                AVC5_vavCfg3SashPositinAlarmEnable = ReadFile(29)

                                .tbAVC5_vavCfg3RelayInverted.Text = ReadFile(30)
                                AVC5_vavCfg3RelayInverted = ReadFile(30)
                        End Select
#End Region

#Region "alarms"

                    ElseIf ReadFile(0).Contains("cfmAlrm") Then
                        ' Out delay comes before in delay here, the reverse of the vavCfg groups.
                        ' Fields 1 to 7 are out delay, in delay, lower threshold, upper threshold,
                        ' polarity, enabled and status.
                        .tbAVC5_cfmAlrmOutDelay.Text = ReadFile(1)
                        AVC5_cfmAlrmOutDelay = ReadFile(1)

                        .tbAVC5_cfmAlrmInDelay.Text = ReadFile(2)
                        AVC5_cfmAlrmIndelay = ReadFile(2)

                        .tbAVC5_cfmAlrmLowerThreshold.Text = ReadFile(3)
                        AVC5_cfmAlrmLowerthreshold = ReadFile(3)

                        .tbAVC5_cfmAlrmUpperThreshold.Text = ReadFile(4)
                        AVC5_cfmAlrmUpperThreshold = ReadFile(4)

                        .tbAVC5_cfmAlrmPolarity.Text = ReadFile(5)
                        AVC5_cfmAlrmPolarity = ReadFile(5)

                        .tbAVC5_cfmAlrmEnabled.Text = ReadFile(6)
                        AVC5_cfmAlrmEnabled = ReadFile(6)

                        ' Status in field 7 is the last value, and it is loaded like any other
                        ' field.
                        .tbAVC5_cfmAlrmStatus.Text = ReadFile(7)
                        AVC5_cfmAlrmStatus = ReadFile(7)
#End Region
                    ElseIf ReadFile(0).Contains("devAlrm") Then
                        ' Same seven-field layout as cfmAlrm, out delay first.
                        .tbAVC5_devAlrmOutDelay.Text = ReadFile(1)
                        AVC5_devAlrmOutDelay = ReadFile(1)

                        .tbAVC5_devAlrmInDelay.Text = ReadFile(2)
                        AVC5_devAlrmIndelay = ReadFile(2)

                        .tbAVC5_devAlrmLowerThreshold.Text = ReadFile(3)
                        AVC5_devAlrmLowerthreshold = ReadFile(3)

                        .tbAVC5_devAlrmUpperThreshold.Text = ReadFile(4)
                        AVC5_devAlrmUpperThreshold = ReadFile(4)

                        .tbAVC5_devAlrmPolarity.Text = ReadFile(5)
                        AVC5_devAlrmPolarity = ReadFile(5)

                        .tbAVC5_devAlrmEnabled.Text = ReadFile(6)
                        AVC5_devAlrmEnabled = ReadFile(6)

                        .tbAVC5_devAlrmStatus.Text = ReadFile(7)
                        AVC5_devAlrmStatus = ReadFile(7)
#Region "avc6000 only alarm"
                    ElseIf ReadFile(0).Contains("EnrgConsAlrm") Then
                        ' The fields are state, enabled, sensor digital input, presence state,
                        ' sash maximum open trigger, in delay and out delay. In delay comes before
                        ' out delay here, unlike the cfmAlrm and devAlrm lines.
                        .tbAVC5_EnrgConsAlrmState.Text = ReadFile(1)
                        AVC5_EnrgConsAlrmState = ReadFile(1)

                        .tbAVC5_EnrgConsAlrmEnabled.Text = ReadFile(2)
                        AVC5_EnrgConsAlrmEnabled = ReadFile(2)

                        .tbAVC5_EnrgConsAlrmSensorDigitalInput.Text = ReadFile(3)
                        AVC5_EnrgConsAlrmSensorDigitalInput = ReadFile(3)

                        .tbAVC5_EnrgConsAlrmPresenceDetectedState.Text = ReadFile(4)
                        AVC5_EnrgConsAlrmPresenceDetectedState = ReadFile(4)

                        .tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.Text = ReadFile(5)
                        AVC5_EnrgConsAlrmSashMaxOpenTrigger = ReadFile(5)

                        .tbAVC5_EnrgConsAlrmInDelay.Text = ReadFile(6)
                        AVC5_EnrgConsAlrmInDelay = ReadFile(6)

                        ' The out delay in field 7 is the last value on this line.
                        .tbAVC5_EnrgConsAlrmOutDelay.Text = ReadFile(7)
                        AVC5_EnrgConsAlrmOutDelay = ReadFile(7)

#End Region
                    ElseIf ReadFile(0).Contains("sashDef") Then
                        ' The six dimension fields are displayed through ConvertToLinearUiUnits,
                        ' while their globals keep the file's text unchanged. The factory pass
                        ' later copies these text boxes, so the newer model's dimension fields
                        ' receive the converted text, not the raw file value. Fields 7 to 13 are
                        ' shown as read.
                        .tbAVC5_sashDefMaxVertWidthFt.Text = ConvertToLinearUiUnits(ReadFile(1))
                        AVC5_sashDefMaxVertWidthFt = ReadFile(1)

                        .tbAVC5_sashDefMaxVertHeightFt.Text = ConvertToLinearUiUnits(ReadFile(2))
                        AVC5_sashDefMaxVertHeightFt = ReadFile(2)

                        .tbAVC5_sashDefAirFoilSlotHeightFt.Text = ConvertToLinearUiUnits(ReadFile(3))
                        AVC5_sashDefAirFoilSlotHeightFt = ReadFile(3)

                        .tbAVC5_sashDefBypassSlotHeightFt.Text = ConvertToLinearUiUnits(ReadFile(4))
                        AVC5_sashDefBypassSlotHeightFt = ReadFile(4)

                        .tbAVC5_sashDefMaxHorzWidthFt.Text = ConvertToLinearUiUnits(ReadFile(5))
                        AVC5_sashDefMaxHorzWidthFt = ReadFile(5)

                        .tbAVC5_sashDefMaxHorzHeightFt.Text = ConvertToLinearUiUnits(ReadFile(6))
                        AVC5_sashDefMaxHorzHeightFt = ReadFile(6)

                        ' From field 7 on, values go to the box and the global unchanged. A line
                        ' with seven fields sets the six dimensions and stops before the sash
                        ' mode.
                        .tbAVC5_sashDefSashMode.Text = ReadFile(7)
                        AVC5_sashDefSashMode = ReadFile(7)

                        .tbAVC5_sashDefFvOpenAreaAdjust.Text = ReadFile(8)
                        AVC5_sashDefFvOpenAreaAdjust = ReadFile(8)

                        .tbAVC5_sashDefSashSensorFaultEnable.Text = ReadFile(9)
                        AVC5_sashDefSashSensorFaultEnable = ReadFile(9)

                        ' Fields 10 to 13 are the raw open positions: vertical maximum and
                        ' minimum, then horizontal maximum and minimum.
                        .tbAVC5_sashDefMaxVertOpenRaw.Text = ReadFile(10)
                        AVC5_sashDefMaxVertOpenRaw = ReadFile(10)

                        .tbAVC5_sashDefMinVertOpenRaw.Text = ReadFile(11)
                        AVC5_sashDefMinVertOpenRaw = ReadFile(11)

                        .tbAVC5_sashDefMaxHorzOpenRaw.Text = ReadFile(12)
                        AVC5_sashDefMaxHorzOpenRaw = ReadFile(12)

                        .tbAVC5_sashDefMinHorzOpenRaw.Text = ReadFile(13)
                        AVC5_sashDefMinHorzOpenRaw = ReadFile(13)


                    ElseIf ReadFile(0).Contains("avSet") Then
                        ' Reached only by keys that contain avSet but neither cavSet nor
                        ' cavSetName, since both of those contain avSet and are tested first.
                        ' Three values sit in fields 1 to 3, with no index.
                        .tbAVC5_avSet1_Mode.Text = ReadFile(1)
                        AVC5_avSet1_Mode = ReadFile(1)

                        .tbAVC5_avSet2_oosMinSashPercent.Text = ReadFile(2)
                        AVC5_avSet2_oosMinSashPercent = ReadFile(2)

                        .tbAVC5_avSet3_oosVolCtrlStpt.Text = ReadFile(3)
                        AVC5_avSet3_oosVolCtrlStpt = ReadFile(3)

                    ElseIf ReadFile(0).Contains("lfecCut") Then
                        .tbAVC5_LFECCutDisable_1_2.Text = ReadFile(1)
                        ' CDbl parses with the current culture's number format, so the same file
                        ' can be read differently on machines with different decimal separators.
                        ' An empty or non-numeric field throws InvalidCastException, which is not
                        ' caught, and the text box for that field has already been set by then.
                        User_LFECCutDisable1_2 = CDbl(ReadFile(1))

                        ' Each CDbl runs right after its own box is set. A failure in field 2
                        ' therefore leaves field 1 fully stored and field 2 shown only in its box.
                        .tbAVC5_LFECCutEnable_1_2.Text = ReadFile(2)
                        User_LFECCutEnable1_2 = CDbl(ReadFile(2))

                        .tbAVC5_LFECCutDisable_3_4.Text = ReadFile(3)
                        User_LFECCutDisable3_4 = CDbl(ReadFile(3))

                        .tbAVC5_LFECCutEnable_3_4.Text = ReadFile(4)
                        User_LFECCutEnable3_4 = CDbl(ReadFile(4))

                        ' Fields 5 and 6 are single values rather than per-channel pairs. They go
                        ' through the same CDbl rule as fields 1 to 4.
                        .tbAVC5_HzToDisableLFEC1SideFlow.Text = ReadFile(5)
                        User_HzToDisableLFEC1SideFlow = CDbl(ReadFile(5))

                        .tbAVC5_ValvePercentToDisableLFEC1SideFlow.Text = ReadFile(6)
                        User_ValvePercentToDisableLFEC1SideFlow = CDbl(ReadFile(6))

                    ElseIf ReadFile(0).Contains("lfecOn") Then
                        ' These numeric fields go into User_ globals converted to numbers, whereas
                        ' most branches keep text in AVC5_ globals.
                        .tbAVC5_lfecOn1.Text = ReadFile(1)
                        ' CInt rounds halves to the nearest even number, so "2.5" stores 2 and
                        ' "3.5" stores 4 while the text box still shows the original text. Values
                        ' outside the Integer range throw OverflowException, which is not caught.
                        User_lfecOn1 = CInt(ReadFile(1))

                        .tbAVC5_lfecOn2.Text = ReadFile(2)
                        User_lfecOn2 = CInt(ReadFile(2))

                        .tbAVC5_lfecOn3.Text = ReadFile(3)
                        User_lfecOn3 = CInt(ReadFile(3))

                        .tbAVC5_lfecOn4.Text = ReadFile(4)
                        User_lfecOn4 = CInt(ReadFile(4))

                    ElseIf ReadFile(0).Contains("lfecOff") Then
                        ' Four values, one per channel, in fields 1 to 4, matching the lfecOn
                        ' layout.
                        .tbAVC5_lfecOff1.Text = ReadFile(1)
                        ' Same CInt rounding and range rule as lfecOn.
                        User_lfecOff1 = CInt(ReadFile(1))

                        .tbAVC5_lfecOff2.Text = ReadFile(2)
                        User_lfecOff2 = CInt(ReadFile(2))

                        .tbAVC5_lfecOff3.Text = ReadFile(3)
                        User_lfecOff3 = CInt(ReadFile(3))

                        .tbAVC5_lfecOff4.Text = ReadFile(4)
                        User_lfecOff4 = CInt(ReadFile(4))

#Region "actuator"
                    ElseIf ReadFile(0).Contains("actLimit") Then
                        ' No index field. Low limit, high limit, deviation fault percent and fault
                        ' in delay sit in fields 1 to 4.
                        .tbAVC5_actLimit_lo.Text = ReadFile(1)
                        AVC5_actLimit_lo = ReadFile(1)

                        .tbAVC5_actLimit_hi.Text = ReadFile(2)
                        AVC5_actLimit_hi = ReadFile(2)

                        .tbAVC5_actLimit_ActuatorDeviationFaultPercent.Text = ReadFile(3)
                        AVC5_actLimit_ActuatorDeviationFaultPercent = ReadFile(3)

                        .tbAVC5_actLimit_ActuatorFaultInDelay.Text = ReadFile(4)
                        AVC5_actLimit_ActuatorFaultInDelay = ReadFile(4)

                    ElseIf ReadFile(0).Contains("actOvr") Then
                        ' Enabled in field 1 and position in field 2. Fields past 2 are ignored.
                        .tbAVC5_actOvr_Enabled.Text = ReadFile(1)
                        AVC5_actOvr_Enabled = ReadFile(1)

                        .tbAVC5_actOvr_Position.Text = ReadFile(2)
                        AVC5_actOvr_Position = ReadFile(2)
#End Region
                    ElseIf ReadFile(0).Contains("vlvId") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFile(1) = ReadFile(1).Trim

                        ' Valve ids are numbered 1 and 2, and the id text is field 2. Any other
                        ' index is ignored.
                        Select Case ReadFile(1)
                            Case "1"
                                ' For "vlvId=1,ABC", text ABC fills valve id box 1. Fields past 2
                                ' are ignored.
                                .tbAVC5_vlvId1.Text = ReadFile(2)
                                AVC5_vlvId1 = ReadFile(2)

                            Case "2"
                                .tbAVC5_vlvId2.Text = ReadFile(2)
                                AVC5_vlvId2 = ReadFile(2)
                        End Select

                    ElseIf ReadFile(0).Contains("adjCfm") Then
                        ' Field 1 feeds the 0 box and field 2 the 1 box. Both go through CDbl into
                        ' User_ globals.
                        .tbAVC5_adjCfm0.Text = ReadFile(1)
                        User_adjCfm0 = CDbl(ReadFile(1))

                        .tbAVC5_adjCfm1.Text = ReadFile(2)
                        User_adjCfm1 = CDbl(ReadFile(2))

                    ElseIf ReadFile(0).Contains("cfmBiasSet") Then
                        ' cfmBiasSet is tested before cfmCal, and neither key contains the other.
                        ' Only field 1 is read.
                        .tbAVC5_cfmBiasSetValue.Text = ReadFile(1)
                        AVC5_cfmBiasSetValue = ReadFile(1)

                    ElseIf ReadFile(0).Contains("cfmCal") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFile(1) = ReadFile(1).Trim

                        ' cfmCal 0 holds the calibration for channels 1 and 2, and cfmCal 1 for
                        ' channels 3 and 4, with low Hz, low Cfm, high Hz and high Cfm in fields 2
                        ' to 5. Any other index is ignored.
                        Select Case ReadFile(1)
                            Case "0"

                                .tbAVC5_CfmCal0.Text = ReadFile(1)
                                ' The index itself is converted and stored, so User_CfmCal0 is
                                ' always 0 and User_CfmCal1 always 1 after such a line.
                                User_CfmCal0 = CInt(ReadFile(1))

                                ' For "cfmCal=0,100,50,900,500", the low Hz is 100, the low Cfm
                                ' 50, the high Hz 900 and the high Cfm 500, each converted with
                                ' CInt.
                                .tbAVC5_CfmCal0Ch1_2LowHz.Text = ReadFile(2)
                                User_CfmCal0Ch1_2LowHz = CInt(ReadFile(2))

                                .tbAVC5_CfmCal0Ch1_2LowCfm.Text = ReadFile(3)
                                User_CfmCal0Ch1_2LowCfm = CInt(ReadFile(3))

                                .tbAVC5_CfmCal0Ch1_2HighHz.Text = ReadFile(4)
                                User_CfmCal0Ch1_2HighHz = CInt(ReadFile(4))

                                .tbAVC5_CfmCal0Ch1_2HighCfm.Text = ReadFile(5)
                                User_CfmCal0Ch1_2HighCfm = CInt(ReadFile(5))

                            Case "1"

                                ' Index 1 uses the same layout, written to the channel 3 and 4
                                ' boxes.
                                .tbAVC5_CfmCal1.Text = ReadFile(1)
                                User_CfmCal1 = CInt(ReadFile(1))

                                .tbAVC5_CfmCal1Ch3_4LowHz.Text = ReadFile(2)
                                User_CfmCal1Ch3_4LowHz = CInt(ReadFile(2))

                                .tbAVC5_CfmCal1Ch3_4LowCfm.Text = ReadFile(3)
                                User_CfmCal1Ch3_4LowCfm = CInt(ReadFile(3))

                                .tbAVC5_CfmCal1Ch3_4HighHz.Text = ReadFile(4)
                                User_CfmCal1Ch3_4HighHz = CInt(ReadFile(4))

                                .tbAVC5_CfmCal1Ch3_4HighCfm.Text = ReadFile(5)
                                User_CfmCal1Ch3_4HighCfm = CInt(ReadFile(5))
                        End Select

                    ElseIf ReadFile(0).Contains("maxCfm") Then
                        ' Field 1 holds the value for channels 1 and 2, and field 2 the value for
                        ' channels 3 and 4.
                        .tbAVC5_maxCfm1_2.Text = ReadFile(1)
                        User_maxCfm1_2 = CDbl(ReadFile(1))

                        .tbAVC5_maxCfm3_4.Text = ReadFile(2)
                        User_maxCfm3_4 = CDbl(ReadFile(2))

                    ElseIf ReadFile(0).Contains("fArea") Then
                        ' A single duct-area value, converted with CDbl. Fields past 1 are
                        ' ignored.
                        .tbAVC5_DuctArea.Text = ReadFile(1)
                        User_DuctArea = CDbl(ReadFile(1))

                    ElseIf ReadFile(0).Contains("fCut") Then
                        ' Cutoff ratios for channels 1 and 2 and for 3 and 4 sit in fields 1 and
                        ' 2, and minimum frequencies in fields 3 and 4. All four go through CDbl,
                        ' with the same culture and conversion rules as lfecCut.
                        .tbAVC5_Hi_LoCutoffRatio1_2.Text = ReadFile(1)
                        User_Hi_LoCutoffRatio1_2 = CDbl(ReadFile(1))

                        .tbAVC5_Hi_LoCutoffRatio3_4.Text = ReadFile(2)
                        User_Hi_LoCutoffRatio3_4 = CDbl(ReadFile(2))

                        .tbAVC5_MinFreq1_2.Text = ReadFile(3)
                        User_MinFreq1_2 = CDbl(ReadFile(3))

                        .tbAVC5_MinFreq3_4.Text = ReadFile(4)
                        User_MinFreq3_4 = CDbl(ReadFile(4))

                    ElseIf ReadFile(0).Contains("flFact") Then
                        ' Kept as text without conversion, unlike fArea above. Only field 1 is
                        ' read.
                        .tbAVC5_flFactor.Text = ReadFile(1)
                        AVC5_flFactor = ReadFile(1)

#Region "filtc"
                    ElseIf ReadFile(0).Contains("filtc") Then
                        ' No index field. Seven filter values sit in fields 1 to 7.
                        .tbAVC5_DisplayedCfmFilter.Text = ReadFile(1)
                        AVC5_DisplayedCfmFilter = ReadFile(1)

                        .tbAVC5_AoCfmFilter.Text = ReadFile(2)
                        AVC5_AoCfmFilter = ReadFile(2)

                        .tbAVC5_DisplayedFvFilter.Text = ReadFile(3)
                        AVC5_DisplayedFvFilter = ReadFile(3)

                        .tbAVC5_AOFvFilter.Text = ReadFile(4)
                        AVC5_AOFvFilter = ReadFile(4)

                        .tbAVC5_DisplayedFaceOpenAreaFilter.Text = ReadFile(5)
                        AVC5_DisplayedFaceOpenAreaFilter = ReadFile(5)

                        .tbAVC5_AoFaceOpenAreaFilter.Text = ReadFile(6)
                        AVC5_AoFaceOpenAreaFilter = ReadFile(6)

                        .tbAVC5_DisplayedFvSecondFilter.Text = ReadFile(7)
                        AVC5_DisplayedFvSecondFilter = ReadFile(7)
#End Region
#Region "flPid"
                    ElseIf ReadFile(0).Contains("flPid") Then
                        ' No index field. P, I, D, action, dead band, BACnet priority level and
                        ' minimum flow sit in fields 1 to 7.
                        .tbAVC5_flPid_P.Text = ReadFile(1)
                        AVC5_flPid_P = ReadFile(1)

                        .tbAVC5_flPid_I.Text = ReadFile(2)
                        AVC5_flPid_I = ReadFile(2)

                        .tbAVC5_flPid_D.Text = ReadFile(3)
                        AVC5_flPid_D = ReadFile(3)

                        .tbAVC5_flPid_Action.Text = ReadFile(4)
                        AVC5_flPid_Action = ReadFile(4)

                        .tbAVC5_flPid_DeadBand.Text = ReadFile(5)
                        AVC5_flPid_DeadBand = ReadFile(5)

                        .tbAVC5_flPid_BacPrioLvl.Text = ReadFile(6)
                        AVC5_flPid_BacPrioLvl = ReadFile(6)

                        .tbAVC5_flPid_MinFlow.Text = ReadFile(7)
#End Region
                    ElseIf ReadFile(0).Contains("flUnits") Then
                        ' The user line carries four unit fields. The factory flUnits line carries
                        ' a fifth, which only the newer model shows.
                        .tbAVC5_BacNetVolUnits.Text = ReadFile(1)
                        ' BACnet volume and velocity units come first, then the display volume and
                        ' velocity units.
                        AVC5_BacNetVolUnits = ReadFile(1)

                        .tbAVC5_BacNetVelUnits.Text = ReadFile(2)
                        AVC5_BacNetVelUnits = ReadFile(2)

                        .tbAVC5_DisplayVolUnits.Text = ReadFile(3)
                        AVC5_DisplayVolUnits = ReadFile(3)

                        .tbAVC5_DisplayVelUnits.Text = ReadFile(4)
                        AVC5_DisplayVelUnits = ReadFile(4)


                    ElseIf ReadFile(0).Contains("ftune") Then
                        ' Two values, both through CDbl: the filter maximum, then the frequency at
                        ' that maximum.
                        .tbAVC5_FtuneFilterMax.Text = ReadFile(1)
                        User_FtunFilterMax = CDbl(ReadFile(1))

                        .tbAVC5_FtunefAtFilterMax.Text = ReadFile(2)
                        User_FtunefAtFilterMax = CDbl(ReadFile(2))

                    ElseIf ReadFile(0).Contains("bacBaud") Then
                        ' Speed, object name and description sit in fields 1 to 3. A name or
                        ' description containing a comma is cut at that comma, and the rest lands
                        ' in the next field.
                        .tbAVC5_BACnetSpeed.Text = ReadFile(1)
                        ' The speed stays text here, with no conversion.
                        User_BACnetSpeed = ReadFile(1)

                        .tbAVC5_BACnetDeviceObjectName.Text = ReadFile(2)
                        User_BACnetDeviceObjectName = (ReadFile(2))

                        .tbAVC5_BACnetDeviceObjectDescription.Text = ReadFile(3)
                        User_BACnetDeviceObjectDescription = ReadFile(3)

#Region "BACnetFHSetpoint"
                    ElseIf ReadFile(0).Contains("BACnetFHSetpoint") Then
                        ' No index field. Six values sit in fields 1 to 6.
                        .tbAVC5_BACnetFHSetpointValue.Text = (ReadFile(1))
                        AVC5_BACnetFHSetpointValue = (ReadFile(1))

                        .tbAVC5_BACnetFHSetpointText.Text = (ReadFile(2))
                        AVC5_BACnetFHSetpointText = (ReadFile(2))

                        .tbAVC5_BACnetFHSetpointDi1Enabled.Text = (ReadFile(3))
                        AVC5_BACnetFHSetpointDi1Enabled = (ReadFile(3))

                        .tbAVC5_BACnetFHSetpointDi2Enabled.Text = (ReadFile(4))
                        AVC5_BACnetFHSetpointDi2Enabled = (ReadFile(4))

                        .tbAVC5_BACnetFHSetpointDi1State.Text = (ReadFile(5))
                        AVC5_BACnetFHSetpointDi1State = (ReadFile(5))

                        .tbAVC5_BACnetFHSetpointDi2State.Text = (ReadFile(6))
                        AVC5_BACnetFHSetpointDi2State = (ReadFile(6))

#End Region
                    ElseIf ReadFile(0).Contains("flSafeSet") Then

                        ' A single default setpoint in field 1, stored as text.
                        .tbAVC5_flSafeSet_bacNETDefaultStpt.Text = ReadFile(1)
                        AVC5_flSafeSet_bacNETDefaultStpt = ReadFile(1)

                    ElseIf ReadFile(0).Contains("purgeCfg") Then
                        ' No index field. Four values sit in fields 1 to 4.
                        .tbAVC5_purgeCfgHowPurge.Text = ReadFile(1)
                        AVC5_purgeCfgHowPurge = ReadFile(1)

                        .tbAVC5_purgeCfgPurgeAct.Text = ReadFile(2)
                        AVC5_purgeCfgPurgeAct = ReadFile(2)

                        .tbAVC5_purgeCfgPurgeCfm.Text = ReadFile(3)
                        AVC5_purgeCfgPurgeCfm = ReadFile(3)

                        .tbAVC5_purgeCfgPurgeActive.Text = ReadFile(4)
                        AVC5_purgeCfgPurgeActive = ReadFile(4)
#End Region

#Region "laminar flow settings"

                    ElseIf ReadFile(0).Contains("flshCnt") Then
                        ' A single flash count in field 1. The box shows the text while the global
                        ' holds the CInt result.
                        .tbAVC5_FlashCount.Text = ReadFile(1)
                        ' Same CInt rounding and range rule as lfecOn.
                        User_FlashCount = CInt(ReadFile(1))

#End Region
                    End If

                Catch ex As IndexOutOfRangeException
                End Try
            End With

        End While
        Finally
        ' Closes the user file before the factory pass, which reads the chosen factory file on
        ' file number 2 or else a compiled-in resource. From here on, the older-model text boxes are final, and the
        ' factory pass reads them as the user's values.
        FileClose(1)
        End Try


#Region "Import Factory Values"
        ' This array holds every factory item at once, unlike the user pass, which reads one line
        ' per iteration.
        Dim ReadFactoryFile(0) As String
        ' The factory defaults come from FactoryFilePath when a factory file is listed, otherwise from the
        ' AVC6000_Default resource, and are split into items
        ' here rather than read with LineInput. Items may therefore carry stray whitespace, which
        ' the Trim calls on index fields below absorb before the exact-text Case comparisons.
        If frmConverter.lboFactoryFile.Items.Count > 0 Then
            ' Fixed file number 2 is opened only when the factory list box has at least one item.
            ' The path comes from FactoryFilePath, not from the list box's contents.
            FileOpen(2, FactoryFilePath, OpenMode.Input)
            ' InputString reads the whole file in one call, and file 2 stays open through the loop
            ' below until the FileClose after it.
            ReadFactoryFile = InputString(2, LOF(2)).Split(vbNewLine)
        Else
            ' With no factory file listed, the compiled-in resource text is split the same way, so
            ' both sources follow the same item rules below.
            ReadFactoryFile = My.Resources.Resources.AVC6000_Default.Split(vbNewLine)
        End If
        ' Reset so the factory text gets its own scrambled-or-plain decision from its own first
        ' item, independent of how the user file was stored.
        interruptLoad = False
        firstPass = True

        ' An item whose key matches no test, including an empty item, is skipped.
        For Each item In ReadFactoryFile

            ' A separate local is used because the unscrambled text replaces it below.
            Dim factoryItem As String = item
            ' As in the user pass, a blank first item counts as lacking version. It switches the
            ' whole factory text to unscrambling.
            If factoryItem.Contains("version") = False And firstPass = True Then
                interruptLoad = True
            ElseIf firstPass = True Then
                firstPass = False
            End If

            ' Same rule as the user pass: once the first item lacks "version", every item is
            ' unscrambled before it is split.
            If interruptLoad = True Then factoryItem = Unscramble(factoryItem)

            ' Declared inside the loop, so each item starts with its own array and no values carry
            ' over from the previous item.
            Dim ReadFactoryString() As String
            ' Same two-delimiter split as the user pass, giving a fresh array for each item.
            ReadFactoryString = factoryItem.Split(","c, "="c)

            ' Both passes write to the same form instance. The older-model boxes read here are the
            ' ones the user pass just filled.
            With frmAVCConverter

                ' Same catch rule as the user pass. Each newer-model text box is filled from the
                ' older-model box before the factory field is read. A short factory line therefore
                ' still carries across the user's value for the field where it stops, then skips
                ' the rest of that branch.
                Try
#Region "Ver"

                    ' The factory version is not checked against any version text, unlike the user
                    ' file's v5 test.
                    If ReadFactoryString(0).Contains("version") Then
                        ' Version, compile date and display version show the factory values, not
                        ' the user's.
                        .tbAVC6_TransmitterVersion.Text = ReadFactoryString(1)
                        ' Factory values here go into Factory_ globals as text, separate from the
                        ' User_ globals set for the same fields.
                        Factory_BoardVersion = ReadFactoryString(1)

                        .tbAVC6_CompileDate.Text = ReadFactoryString(2)
                        Factory_CompileDate = ReadFactoryString(2)

                        .tbAVC6_DisplayVersion.Text = ReadFactoryString(3)
                        Factory_DisplayVersion = ReadFactoryString(3)

#End Region
                    ElseIf ReadFactoryString(0).Contains("cpuId") Then
                        ' From here on, most newer-model text boxes take the user's value from the
                        ' matching older-model box, while the global keeps the factory value. If
                        ' the user file had no line for a field, its older-model box keeps
                        ' whatever text it held before this load, and that text is carried across.
                        .tbAVC6_CpuIdNumber.Text = .tbAVC5_CpuIdNumber.Text
                        ' The global keeps the factory CPU id even though the form shows the
                        ' user's id.
                        Factory_CpuIdNumber = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("cpuType") Then
                        ' The box takes the user's CPU type, while the factory value goes to
                        ' Factory_CpuPassword.
                        .tbAVC6_CpuType.Text = .tbAVC5_CpuType.Text
                        Factory_CpuPassword = ReadFactoryString(1)

#Region "Bluetooth"
                    ElseIf ReadFactoryString(0).Contains("bleConfig1") Then
                        ' bleConfig1 exists only in the newer model's defaults, so these five
                        ' fields show factory values with no user counterpart. Tag number,
                        ' enabled, configured, request timeout and reset timeout sit in fields 1
                        ' to 5.
                        .tbAVC6_BTTagNumber.Text = ReadFactoryString(1)
                        ' For "bleConfig1=7,1,0,30,60", the tag number is 7, enabled 1, configured
                        ' 0, the request timeout 30 and the reset timeout 60.
                        Factory_BTTagNumber = ReadFactoryString(1)

                        .tbAVC6_bleEnabled.Text = ReadFactoryString(2)
                        Factory_bleEnabled = ReadFactoryString(2)

                        .tbAVC6_bleConfigured.Text = ReadFactoryString(3)
                        Factory_bleConfigured = ReadFactoryString(3)

                        .tbAVC6_bleRequestsTimeout.Text = ReadFactoryString(4)
                        Factory_bleRequestsTimeout = ReadFactoryString(4)

                        .tbAVC6_resetBluetoothTimeout.Text = ReadFactoryString(5)
                        Factory_resetBluetoothTimeout = ReadFactoryString(5)
#End Region

                    ElseIf ReadFactoryString(0).Contains("baPoll") Or ReadFactoryString(0).Contains("macAddr") Then ' backwards compatibility
                        ' The MAC address text comes from the user's value whichever of the two
                        ' keys the factory line uses.
                        .tbAVC6_macAddress.Text = .tbAVC5_macAddress.Text
                        ' With the non-short-circuit Or, both Contains tests run. A key holding
                        ' either text, such as "macAddr", reaches this branch.
                        Factory_macAddress = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("AimAccunetId") Then
                        ' There is no older-model counterpart, so the factory id is shown.
                        .tbAVC6_AccuNetId.Text = ReadFactoryString(1)
                        ' Only field 1 is read, and it fills both the box and the global.
                        Factory_AccunNetId = ReadFactoryString(1)


                    ElseIf ReadFactoryString(0).Contains("cavSetName") Then
                        ' Numeric comparison as in the user pass. Indexes 0 to 3 fill name boxes 1
                        ' to 4, and a non-numeric index throws InvalidCastException.
                        Select Case ReadFactoryString(1)

                            Case 0
                                ' Name box 1 takes the user's name for index 0, while
                                ' AVC6_cavSetName0 keeps the factory name.
                                .tbAVC6_cavSetName1.Text = .tbAVC5_cavSetName1.Text
                                AVC6_cavSetName0 = ReadFactoryString(2)

                            Case 1
                                ' Same one-higher box numbering as the user pass: index 1 fills
                                ' name box 2.
                                .tbAVC6_cavSetName2.Text = .tbAVC5_cavSetName2.Text
                                AVC6_cavSetName1 = ReadFactoryString(2)

                            Case 2
                                .tbAVC6_cavSetName3.Text = .tbAVC5_cavSetName3.Text
                                AVC6_cavSetName2 = ReadFactoryString(2)

                            Case 3
                                .tbAVC6_cavSetName4.Text = .tbAVC5_cavSetName4.Text
                                AVC6_cavSetName3 = ReadFactoryString(2)
                        End Select

                    ElseIf ReadFactoryString(0).Contains("tagString") Then
                        .tbAVC6_DevTagString.Text = .tbAVC5_DevTagString.Text
                        ' The box takes the user's tag, and the global keeps the factory tag.
                        Factory_DevTagString = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("modelString") Then
                        ' The model field shows the factory model string, while the user's model
                        ' string from the older-model box is passed to parseAVCModelNumber.
                        .tbAVC6_DevModelString.Text = ReadFactoryString(1)
                        ' The call runs once for each factory modelString line. If the factory
                        ' data has no modelString line, parseAVCModelNumber is not called during
                        ' the load.
                        parseAVCModelNumber(.tbAVC5_DevModelString.Text)
                        Factory_DevModelString = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("mfrDate") Then
                        ' The manufacture date shows the factory value, not the user's.
                        .tbAVC6_DevMfrDate.Text = ReadFactoryString(1)
                        Factory_DevMfrDate = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("bacDevId") Then
                        ' The box takes the user's id as text, while the factory id is stored as
                        ' an Integer.
                        .tbAVC6_BACnetDeviceId.Text = .tbAVC5_BACnetDeviceId.Text
                        ' CInt on the factory value throws InvalidCastException if it is not
                        ' numeric, and that exception is not caught here.
                        Factory_BACnetDeviceId = CInt(ReadFactoryString(1))

                    ElseIf ReadFactoryString(0).Contains("eSn") Then
                        ' The serial field gets the fixed text -1 rather than the user's or the
                        ' factory serial. Factory_eSn still keeps the factory value.
                        .tbAVC6_ElecSerialNumber.Text = "-1"
                        Factory_eSn = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("actCh") Then
                        ' The box takes the user's active channel text, and the global keeps the
                        ' factory text.
                        .tbAVC6_ActiveChannels.Text = .tbAVC5_ActiveChannels.Text
                        Factory_ActiveChannels = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("aiScale") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim
                        ' Same trim and exact-text match as the user pass, and the same 19-field
                        ' layout. Indexes outside 1 to 4 are ignored.
                        Select Case ReadFactoryString(1)
                            Case "1"
                                ' If the user file gave a full-scale input of 10 and the factory
                                ' line gives 5, the newer-model box shows 10 while
                                ' AVC6_aiScale1_FullScaleInput holds 5.
                                .tbAVC6_aiScale1_FullScaleInput.Text = .tbAVC5_aiScale1_FullScaleInput.Text
                                AVC6_aiScale1_FullScaleInput = ReadFactoryString(2)
                                .tbAVC6_aiScale1_Vref.Text = .tbAVC5_aiScale1_Vref.Text
                                AVC6_aiScale1_Vref = ReadFactoryString(3)
                                .tbAVC6_aiScale1_PrimaryCal1x.Text = .tbAVC5_aiScale1_PrimaryCal1x.Text
                                AVC6_aiScale1_PrimaryCal1x = ReadFactoryString(4)
                                .tbAVC6_aiScale1_PrimaryCal1y.Text = .tbAVC5_aiScale1_PrimaryCal1y.Text
                                AVC6_aiScale1_PrimaryCal1y = ReadFactoryString(5)
                                .tbAVC6_aiScale1_PrimaryCal2x.Text = .tbAVC5_aiScale1_PrimaryCal2x.Text
                                AVC6_aiScale1_PrimaryCal2x = ReadFactoryString(6)
                                .tbAVC6_aiScale1_PrimaryCal2y.Text = .tbAVC5_aiScale1_PrimaryCal2y.Text
                                AVC6_aiScale1_PrimaryCal2y = ReadFactoryString(7)
                                .tbAVC6_aiScale1_Type.Text = .tbAVC5_aiScale1_Type.Text
                                AVC6_aiScale1_Type = ReadFactoryString(8)
                                .tbAVC6_aiScale1_TypeP1.Text = .tbAVC5_aiScale1_TypeP1.Text
                                AVC6_aiScale1_TypeP1 = ReadFactoryString(9)
                                .tbAVC6_aiScale1_TypeP2.Text = .tbAVC5_aiScale1_TypeP2.Text
                                AVC6_aiScale1_TypeP2 = ReadFactoryString(10)
                                .tbAVC6_aiScale1_TypeP3.Text = .tbAVC5_aiScale1_TypeP3.Text
                                AVC6_aiScale1_TypeP3 = ReadFactoryString(11)
                                .tbAVC6_aiScale1_TypeP4.Text = .tbAVC5_aiScale1_TypeP4.Text
                                AVC6_aiScale1_TypeP4 = ReadFactoryString(12)
                                .tbAVC6_aiScale1_SecondaryCal1x.Text = .tbAVC5_aiScale1_SecondaryCal1x.Text
                                AVC6_aiScale1_SecondaryCal1x = ReadFactoryString(13)
                                .tbAVC6_aiScale1_SecondaryCal1y.Text = .tbAVC5_aiScale1_SecondaryCal1y.Text
                                AVC6_aiScale1_SecondaryCal1y = ReadFactoryString(14)
                                .tbAVC6_aiScale1_SecondaryCal2x.Text = .tbAVC5_aiScale1_SecondaryCal2x.Text
                                AVC6_aiScale1_SecondaryCal2x = ReadFactoryString(15)
                                .tbAVC6_aiScale1_SecondaryCal2y.Text = .tbAVC5_aiScale1_SecondaryCal2y.Text
                                AVC6_aiScale1_SecondaryCal2y = ReadFactoryString(16)
                                .tbAVC6_aiScale1_MinInput.Text = .tbAVC5_aiScale1_MinInput.Text
                                AVC6_aiScale1_MinInput = ReadFactoryString(17)
                                ' A factory line with 18 fields copies every user value before
                                ' MaxInput and stops at this pair, so MaxInput's box and global
                                ' both keep their earlier values.
                                .tbAVC6_aiScale1_MaxInput.Text = .tbAVC5_aiScale1_MaxInput.Text
                                AVC6_aiScale1_MaxInput = ReadFactoryString(18)

                            ' Same layout as scale 1.
                            Case "2"
                                ' Scale 2 copies the user boxes and stores the factory fields, in
                                ' the same order as scale 1.
                                .tbAVC6_aiScale2_FullScaleInput.Text = .tbAVC5_aiScale2_FullScaleInput.Text
                                AVC6_aiScale2_FullScaleInput = ReadFactoryString(2)
                                .tbAVC6_aiScale2_Vref.Text = .tbAVC5_aiScale2_Vref.Text
                                AVC6_aiScale2_Vref = ReadFactoryString(3)
                                .tbAVC6_aiScale2_PrimaryCal1x.Text = .tbAVC5_aiScale2_PrimaryCal1x.Text
                                AVC6_aiScale2_PrimaryCal1x = ReadFactoryString(4)
                                .tbAVC6_aiScale2_PrimaryCal1y.Text = .tbAVC5_aiScale2_PrimaryCal1y.Text
                                AVC6_aiScale2_PrimaryCal1y = ReadFactoryString(5)
                                .tbAVC6_aiScale2_PrimaryCal2x.Text = .tbAVC5_aiScale2_PrimaryCal2x.Text
                                AVC6_aiScale2_PrimaryCal2x = ReadFactoryString(6)
                                .tbAVC6_aiScale2_PrimaryCal2y.Text = .tbAVC5_aiScale2_PrimaryCal2y.Text
                                AVC6_aiScale2_PrimaryCal2y = ReadFactoryString(7)
                                .tbAVC6_aiScale2_Type.Text = .tbAVC5_aiScale2_Type.Text
                                AVC6_aiScale2_Type = ReadFactoryString(8)
                                .tbAVC6_aiScale2_TypeP1.Text = .tbAVC5_aiScale2_TypeP1.Text
                                AVC6_aiScale2_TypeP1 = ReadFactoryString(9)
                                .tbAVC6_aiScale2_TypeP2.Text = .tbAVC5_aiScale2_TypeP2.Text
                                AVC6_aiScale2_TypeP2 = ReadFactoryString(10)
                                .tbAVC6_aiScale2_TypeP3.Text = .tbAVC5_aiScale2_TypeP3.Text
                                AVC6_aiScale2_TypeP3 = ReadFactoryString(11)
                                .tbAVC6_aiScale2_TypeP4.Text = .tbAVC5_aiScale2_TypeP4.Text
                                AVC6_aiScale2_TypeP4 = ReadFactoryString(12)
                                .tbAVC6_aiScale2_SecondaryCal1x.Text = .tbAVC5_aiScale2_SecondaryCal1x.Text
                                AVC6_aiScale2_SecondaryCal1x = ReadFactoryString(13)
                                .tbAVC6_aiScale2_SecondaryCal1y.Text = .tbAVC5_aiScale2_SecondaryCal1y.Text
                                AVC6_aiScale2_SecondaryCal1y = ReadFactoryString(14)
                                .tbAVC6_aiScale2_SecondaryCal2x.Text = .tbAVC5_aiScale2_SecondaryCal2x.Text
                                AVC6_aiScale2_SecondaryCal2x = ReadFactoryString(15)
                                .tbAVC6_aiScale2_SecondaryCal2y.Text = .tbAVC5_aiScale2_SecondaryCal2y.Text
                                AVC6_aiScale2_SecondaryCal2y = ReadFactoryString(16)
                                .tbAVC6_aiScale2_MinInput.Text = .tbAVC5_aiScale2_MinInput.Text
                                AVC6_aiScale2_MinInput = ReadFactoryString(17)
                                .tbAVC6_aiScale2_MaxInput.Text = .tbAVC5_aiScale2_MaxInput.Text
                                AVC6_aiScale2_MaxInput = ReadFactoryString(18)

                            ' Same layout as scale 1.
                            Case "3"
                                ' Scale 3 follows the same copy-and-store order.
                                .tbAVC6_aiScale3_FullScaleInput.Text = .tbAVC5_aiScale3_FullScaleInput.Text
                                AVC6_aiScale3_FullScaleInput = ReadFactoryString(2)
                                .tbAVC6_aiScale3_Vref.Text = .tbAVC5_aiScale3_Vref.Text
                                AVC6_aiScale3_Vref = ReadFactoryString(3)
                                .tbAVC6_aiScale3_PrimaryCal1x.Text = .tbAVC5_aiScale3_PrimaryCal1x.Text
                                AVC6_aiScale3_PrimaryCal1x = ReadFactoryString(4)
                                .tbAVC6_aiScale3_PrimaryCal1y.Text = .tbAVC5_aiScale3_PrimaryCal1y.Text
                                AVC6_aiScale3_PrimaryCal1y = ReadFactoryString(5)
                                .tbAVC6_aiScale3_PrimaryCal2x.Text = .tbAVC5_aiScale3_PrimaryCal2x.Text
                                AVC6_aiScale3_PrimaryCal2x = ReadFactoryString(6)
                                .tbAVC6_aiScale3_PrimaryCal2y.Text = .tbAVC5_aiScale3_PrimaryCal2y.Text
                                AVC6_aiScale3_PrimaryCal2y = ReadFactoryString(7)
                                .tbAVC6_aiScale3_Type.Text = .tbAVC5_aiScale3_Type.Text
                                AVC6_aiScale3_Type = ReadFactoryString(8)
                                .tbAVC6_aiScale3_TypeP1.Text = .tbAVC5_aiScale3_TypeP1.Text
                                AVC6_aiScale3_TypeP1 = ReadFactoryString(9)
                                .tbAVC6_aiScale3_TypeP2.Text = .tbAVC5_aiScale3_TypeP2.Text
                                AVC6_aiScale3_TypeP2 = ReadFactoryString(10)
                                .tbAVC6_aiScale3_TypeP3.Text = .tbAVC5_aiScale3_TypeP3.Text
                                AVC6_aiScale3_TypeP3 = ReadFactoryString(11)
                                .tbAVC6_aiScale3_TypeP4.Text = .tbAVC5_aiScale3_TypeP4.Text
                                AVC6_aiScale3_TypeP4 = ReadFactoryString(12)
                                .tbAVC6_aiScale3_SecondaryCal1x.Text = .tbAVC5_aiScale3_SecondaryCal1x.Text
                                AVC6_aiScale3_SecondaryCal1x = ReadFactoryString(13)
                                .tbAVC6_aiScale3_SecondaryCal1y.Text = .tbAVC5_aiScale3_SecondaryCal1y.Text
                                AVC6_aiScale3_SecondaryCal1y = ReadFactoryString(14)
                                .tbAVC6_aiScale3_SecondaryCal2x.Text = .tbAVC5_aiScale3_SecondaryCal2x.Text
                                AVC6_aiScale3_SecondaryCal2x = ReadFactoryString(15)
                                .tbAVC6_aiScale3_SecondaryCal2y.Text = .tbAVC5_aiScale3_SecondaryCal2y.Text
                                AVC6_aiScale3_SecondaryCal2y = ReadFactoryString(16)
                                .tbAVC6_aiScale3_MinInput.Text = .tbAVC5_aiScale3_MinInput.Text
                                AVC6_aiScale3_MinInput = ReadFactoryString(17)
                                .tbAVC6_aiScale3_MaxInput.Text = .tbAVC5_aiScale3_MaxInput.Text
                                AVC6_aiScale3_MaxInput = ReadFactoryString(18)

                            ' Same layout as scale 1.
                            Case "4"
                                ' Scale 4 follows the same copy-and-store order.
                                .tbAVC6_aiScale4_FullScaleInput.Text = .tbAVC5_aiScale4_FullScaleInput.Text
                                AVC6_aiScale4_FullScaleInput = ReadFactoryString(2)
                                .tbAVC6_aiScale4_Vref.Text = .tbAVC5_aiScale4_Vref.Text
                                AVC6_aiScale4_Vref = ReadFactoryString(3)
                                .tbAVC6_aiScale4_PrimaryCal1x.Text = .tbAVC5_aiScale4_PrimaryCal1x.Text
                                AVC6_aiScale4_PrimaryCal1x = ReadFactoryString(4)
                                .tbAVC6_aiScale4_PrimaryCal1y.Text = .tbAVC5_aiScale4_PrimaryCal1y.Text
                                AVC6_aiScale4_PrimaryCal1y = ReadFactoryString(5)
                                .tbAVC6_aiScale4_PrimaryCal2x.Text = .tbAVC5_aiScale4_PrimaryCal2x.Text
                                AVC6_aiScale4_PrimaryCal2x = ReadFactoryString(6)
                                .tbAVC6_aiScale4_PrimaryCal2y.Text = .tbAVC5_aiScale4_PrimaryCal2y.Text
                                AVC6_aiScale4_PrimaryCal2y = ReadFactoryString(7)
                                .tbAVC6_aiScale4_Type.Text = .tbAVC5_aiScale4_Type.Text
                                AVC6_aiScale4_Type = ReadFactoryString(8)
                                .tbAVC6_aiScale4_TypeP1.Text = .tbAVC5_aiScale4_TypeP1.Text
                                AVC6_aiScale4_TypeP1 = ReadFactoryString(9)
                                .tbAVC6_aiScale4_TypeP2.Text = .tbAVC5_aiScale4_TypeP2.Text
                                AVC6_aiScale4_TypeP2 = ReadFactoryString(10)
                                .tbAVC6_aiScale4_TypeP3.Text = .tbAVC5_aiScale4_TypeP3.Text
                                AVC6_aiScale4_TypeP3 = ReadFactoryString(11)
                                .tbAVC6_aiScale4_TypeP4.Text = .tbAVC5_aiScale4_TypeP4.Text
                                AVC6_aiScale4_TypeP4 = ReadFactoryString(12)
                                .tbAVC6_aiScale4_SecondaryCal1x.Text = .tbAVC5_aiScale4_SecondaryCal1x.Text
                                AVC6_aiScale4_SecondaryCal1x = ReadFactoryString(13)
                                .tbAVC6_aiScale4_SecondaryCal1y.Text = .tbAVC5_aiScale4_SecondaryCal1y.Text
                                AVC6_aiScale4_SecondaryCal1y = ReadFactoryString(14)
                                .tbAVC6_aiScale4_SecondaryCal2x.Text = .tbAVC5_aiScale4_SecondaryCal2x.Text
                                AVC6_aiScale4_SecondaryCal2x = ReadFactoryString(15)
                                .tbAVC6_aiScale4_SecondaryCal2y.Text = .tbAVC5_aiScale4_SecondaryCal2y.Text
                                AVC6_aiScale4_SecondaryCal2y = ReadFactoryString(16)
                                .tbAVC6_aiScale4_MinInput.Text = .tbAVC5_aiScale4_MinInput.Text
                                AVC6_aiScale4_MinInput = ReadFactoryString(17)
                                .tbAVC6_aiScale4_MaxInput.Text = .tbAVC5_aiScale4_MaxInput.Text
                                AVC6_aiScale4_MaxInput = ReadFactoryString(18)
                        End Select

                    ElseIf ReadFactoryString(0).Contains("aoScale") Then
#Region "ao scale"
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim

                        ' Same 9-field layout as the user pass. The scale value box takes the
                        ' older-model box, which holds the index number.
                        Select Case ReadFactoryString(1)
                            Case "1"
                                ' The older-model box holds the index text "1" if the user file
                                ' had an aoScale 1 line. The global also gets the factory index
                                ' "1".
                                .tbAVC6_aoScale1.Text = .tbAVC5_aoScale1.Text
                                AVC6_aoScale1 = ReadFactoryString(1)
                                .tbAVC6_aoScale1FullScaleOutput.Text = .tbAVC5_aoScale1FullScaleOutput.Text
                                AVC6_aoScale1FullScaleOutput = ReadFactoryString(2)
                                .tbAVC6_aoScale1Cal1x.Text = .tbAVC5_aoScale1Cal1x.Text
                                AVC6_aoScale1Cal1x = ReadFactoryString(3)
                                .tbAVC6_aoScale1Cal1y.Text = .tbAVC5_aoScale1Cal1y.Text
                                AVC6_aoScale1Cal1y = ReadFactoryString(4)
                                .tbAVC6_aoScale1Cal2x.Text = .tbAVC5_aoScale1Cal2x.Text
                                AVC6_aoScale1Cal2x = ReadFactoryString(5)
                                .tbAVC6_aoScale1Cal2y.Text = .tbAVC5_aoScale1Cal2y.Text
                                AVC6_aoScale1Cal2y = ReadFactoryString(6)
                                .tbAVC6_aoScale1MinOutput.Text = .tbAVC5_aoScale1MinOutput.Text
                                AVC6_aoScale1MinOutput = ReadFactoryString(7)
                                ' The maximum output is the last pair. A factory line of eight
                                ' fields leaves this box and its global unchanged.
                                .tbAVC6_aoScale1MaxOutput.Text = .tbAVC5_aoScale1MaxOutput.Text
                                AVC6_aoScale1Maxoutput = ReadFactoryString(8)

                            Case "2"
                                ' Same copy-and-store order as scale 1.
                                .tbAVC6_aoScale2.Text = .tbAVC5_aoScale2.Text
                                AVC6_aoScale2 = ReadFactoryString(1)
                                .tbAVC6_aoScale2FullScaleOutput.Text = .tbAVC5_aoScale2FullScaleOutput.Text
                                AVC6_aoScale2FullScaleOutput = ReadFactoryString(2)
                                .tbAVC6_aoScale2Cal1x.Text = .tbAVC5_aoScale2Cal1x.Text
                                AVC6_aoScale2Cal1x = ReadFactoryString(3)
                                .tbAVC6_aoScale2Cal1y.Text = .tbAVC5_aoScale2Cal1y.Text
                                AVC6_aoScale2Cal1y = ReadFactoryString(4)
                                .tbAVC6_aoScale2Cal2x.Text = .tbAVC5_aoScale2Cal2x.Text
                                AVC6_aoScale2Cal2x = ReadFactoryString(5)
                                .tbAVC6_aoScale2Cal2y.Text = .tbAVC5_aoScale2Cal2y.Text
                                AVC6_aoScale2Cal2y = ReadFactoryString(6)
                                .tbAVC6_aoScale2MinOutput.Text = .tbAVC5_aoScale2MinOutput.Text
                                AVC6_aoScale2MinOutput = ReadFactoryString(7)
                                .tbAVC6_aoScale2MaxOutput.Text = .tbAVC5_aoScale2MaxOutput.Text
                                AVC6_aoScale2Maxoutput = ReadFactoryString(8)

                            Case "3"
                                ' Same copy-and-store order as scale 1.
                                .tbAVC6_aoScale3.Text = .tbAVC5_aoScale3.Text
                                AVC6_aoScale3 = ReadFactoryString(1)
                                .tbAVC6_aoScale3FullScaleOutput.Text = .tbAVC5_aoScale3FullScaleOutput.Text
                                AVC6_aoScale3FullScaleOutput = ReadFactoryString(2)
                                .tbAVC6_aoScale3Cal1x.Text = .tbAVC5_aoScale3Cal1x.Text
                                AVC6_aoScale3Cal1x = ReadFactoryString(3)
                                .tbAVC6_aoScale3Cal1y.Text = .tbAVC5_aoScale3Cal1y.Text
                                AVC6_aoScale3Cal1y = ReadFactoryString(4)
                                .tbAVC6_aoScale3Cal2x.Text = .tbAVC5_aoScale3Cal2x.Text
                                AVC6_aoScale3Cal2x = ReadFactoryString(5)
                                .tbAVC6_aoScale3Cal2y.Text = .tbAVC5_aoScale3Cal2y.Text
                                AVC6_aoScale3Cal2y = ReadFactoryString(6)
                                .tbAVC6_aoScale3MinOutput.Text = .tbAVC5_aoScale3MinOutput.Text
                                AVC6_aoScale3MinOutput = ReadFactoryString(7)
                                .tbAVC6_aoScale3MaxOutput.Text = .tbAVC5_aoScale3MaxOutput.Text
                                AVC6_aoScale3Maxoutput = ReadFactoryString(8)

                            Case "4"
                                ' Same copy-and-store order as scale 1.
                                .tbAVC6_aoScale4.Text = .tbAVC5_aoScale4.Text
                                AVC6_aoScale4 = ReadFactoryString(1)
                                .tbAVC6_aoScale4FullScaleOutput.Text = .tbAVC5_aoScale4FullScaleOutput.Text
                                AVC6_aoScale4FullScaleOutput = ReadFactoryString(2)
                                .tbAVC6_aoScale4Cal1x.Text = .tbAVC5_aoScale4Cal1x.Text
                                AVC6_aoScale4Cal1x = ReadFactoryString(3)
                                .tbAVC6_aoScale4Cal1y.Text = .tbAVC5_aoScale4Cal1y.Text
                                AVC6_aoScale4Cal1y = ReadFactoryString(4)
                                .tbAVC6_aoScale4Cal2x.Text = .tbAVC5_aoScale4Cal2x.Text
                                AVC6_aoScale4Cal2x = ReadFactoryString(5)
                                .tbAVC6_aoScale4Cal2y.Text = .tbAVC5_aoScale4Cal2y.Text
                                AVC6_aoScale4Cal2y = ReadFactoryString(6)
                                .tbAVC6_aoScale4MinOutput.Text = .tbAVC5_aoScale4MinOutput.Text
                                AVC6_aoScale4MinOutput = ReadFactoryString(7)
                                .tbAVC6_aoScale4MaxOutput.Text = .tbAVC5_aoScale4MaxOutput.Text
                                AVC6_aoScale4Maxoutput = ReadFactoryString(8)
                        End Select
#End Region
                    ElseIf ReadFactoryString(0).Contains("aoCfg") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim

                        ' Same four-field layout as the user pass, with the index carried across
                        ' through the older-model box.
                        Select Case ReadFactoryString(1)
                            Case "1"
                                ' The config box takes the user's index text, and the global takes
                                ' the factory index.
                                .tbAVC6_AoCfg1.Text = .tbAVC5_AoCfg1.Text
                                AVC6_AoCfg1 = ReadFactoryString(1)
                                .tbAVC6_AoCfg1Units.Text = .tbAVC5_AoCfg1Units.Text
                                AVC6_AoCfg1Units = ReadFactoryString(2)
                                .tbAVC6_AoCfg1Mode.Text = .tbAVC5_AoCfg1Mode.Text
                                AVC6_AoCfg1Mode = ReadFactoryString(3)
                                .tbAVC6_AoCfg1UserSetting.Text = .tbAVC5_AoCfg1UserSetting.Text
                                AVC6_AoCfg1UserSetting = ReadFactoryString(4)

                            Case "2"
                                ' Same four-field order as config 1.
                                .tbAVC6_AoCfg2.Text = .tbAVC5_AoCfg2.Text
                                AVC6_AoCfg2 = ReadFactoryString(1)
                                .tbAVC6_AoCfg2Units.Text = .tbAVC5_AoCfg2Units.Text
                                AVC6_AoCfg2Units = ReadFactoryString(2)
                                .tbAVC6_AoCfg2Mode.Text = .tbAVC5_AoCfg2Mode.Text
                                AVC6_AoCfg2Mode = ReadFactoryString(3)
                                .tbAVC6_AoCfg2UserSetting.Text = .tbAVC5_AoCfg2UserSetting.Text
                                AVC6_AoCfg2UserSetting = ReadFactoryString(4)

                            Case "3"
                                ' Same four-field order as config 1.
                                .tbAVC6_AoCfg3.Text = .tbAVC5_AoCfg3.Text
                                AVC6_AoCfg3 = ReadFactoryString(1)
                                .tbAVC6_AoCfg3Units.Text = .tbAVC5_AoCfg3Units.Text
                                AVC6_AoCfg3Units = ReadFactoryString(2)
                                .tbAVC6_AoCfg3Mode.Text = .tbAVC5_AoCfg3Mode.Text
                                AVC6_AoCfg3Mode = ReadFactoryString(3)
                                .tbAVC6_AoCfg3UserSetting.Text = .tbAVC5_AoCfg3UserSetting.Text
                                AVC6_AoCfg3UserSetting = ReadFactoryString(4)

                            Case "4"
                                ' Same four-field order as config 1.
                                .tbAVC6_AoCfg4.Text = .tbAVC5_AoCfg4.Text
                                AVC6_AoCfg4 = ReadFactoryString(1)
                                .tbAVC6_AoCfg4Units.Text = .tbAVC5_AoCfg4Units.Text
                                AVC6_AoCfg4Units = ReadFactoryString(2)
                                .tbAVC6_AoCfg4Mode.Text = .tbAVC5_AoCfg4Mode.Text
                                AVC6_AoCfg4Mode = ReadFactoryString(3)
                                .tbAVC6_AoCfg4UserSetting.Text = .tbAVC5_AoCfg4UserSetting.Text
                                AVC6_AoCfg4UserSetting = ReadFactoryString(4)
                        End Select

                    ElseIf ReadFactoryString(0).Contains("diCfg") Then
#Region "di cfg"
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim

                        ' Digital inputs 0 and 1 only, with the same four-field layout as the user
                        ' pass.
                        Select Case ReadFactoryString(1)
                            Case "0"

                                .tbAVC6_diCfg0ActiveInactiveDelay.Text = .tbAVC5_diCfg0ActiveInactiveDelay.Text
                                AVC6_diCfg0ActiveInactiveDelay = ReadFactoryString(2)

                                .tbAVC6_diCfg0InactiveActiveDelay.Text = .tbAVC5_diCfg0InactiveActiveDelay.Text
                                AVC6_diCfg0InactiveActiveDelay = ReadFactoryString(3)

                                ' The newer-model Enable box takes its text from the older-model
                                ' Enabled box.
                                .tbAVC6_diCfg0Enable.Text = .tbAVC5_diCfg0Enabled.Text
                                AVC6_diCfg0Enable = ReadFactoryString(4)

                                .tbAVC6_diCfg0LcdMessage.Text = .tbAVC5_diCfg0LcdMessage.Text
                                AVC6_diCfg0LcdMessage = ReadFactoryString(5)

                            Case "1"
                                ' Input 1 copies the user boxes in the same order as input 0.
                                .tbAVC6_diCfg1ActiveInactiveDelay.Text = .tbAVC5_diCfg1ActiveInactiveDelay.Text
                                AVC6_diCfg1ActiveInactiveDelay = ReadFactoryString(2)

                                .tbAVC6_diCfg1InactiveActiveDelay.Text = .tbAVC5_diCfg1InactiveActiveDelay.Text
                                AVC6_diCfg1InactiveActiveDelay = ReadFactoryString(3)

                                .tbAVC6_diCfg1Enable.Text = .tbAVC5_diCfg1Enabled.Text
                                AVC6_diCfg1Enable = ReadFactoryString(4)

                                .tbAVC6_diCfg1LcdMessage.Text = .tbAVC5_diCfg1LcdMessage.Text
                                AVC6_diCfg1LcdMessage = ReadFactoryString(5)

                        End Select
#End Region
                    ElseIf ReadFactoryString(0).Contains("cavSet") Then
                        ' Reached only by keys that contain cavSet but not cavSetName, because the
                        ' cavSetName test comes earlier.
                        .tbAVC6_cavSet1.Text = .tbAVC5_cavSet1.Text
                        ' Each box takes the user's value, while fields 1 to 4 of the factory line
                        ' go to the AVC6_ globals.
                        AVC6_cavSet1 = ReadFactoryString(1)
                        .tbAVC6_cavSet2.Text = .tbAVC5_cavSet2.Text
                        AVC6_cavSet2 = ReadFactoryString(2)
                        .tbAVC6_cavSet3.Text = .tbAVC5_cavSet3.Text
                        AVC6_cavSet3 = ReadFactoryString(3)
                        .tbAVC6_cavSet4.Text = .tbAVC5_cavSet4.Text
                        AVC6_cavSet4 = ReadFactoryString(4)
#Region "dokiCal"
                    ElseIf ReadFactoryString(0).Contains("doKiCal") Then
                        ' The user's Ki values fill the boxes, and the factory fields 1 to 5 fill
                        ' the globals.
                        .tbAVC6_KiCalLowDp.Text = .tbAVC5_KiCalLowDp.Text
                        AVC6_KiCalLowDp = ReadFactoryString(1)

                        .tbAVC6_KiCalLowIntegral.Text = .tbAVC5_KiCalLowIntegral.Text
                        AVC6_KiCalLowIntegral = ReadFactoryString(2)

                        .tbAVC6_KiCalHighDp.Text = .tbAVC5_KiCalHighDp.Text
                        AVC6_KiCalHighDp = ReadFactoryString(3)

                        .tbAVC6_KiCalHighIntegral.Text = .tbAVC5_KiCalHighIntegral.Text
                        AVC6_KiCalHighIntegral = ReadFactoryString(4)

                        .tbAVC6_KiCalFilter.Text = .tbAVC5_KiCalFilter.Text
                        AVC6_KiCalFilter = ReadFactoryString(5)
#End Region
#Region "doKpCal"
                    ElseIf ReadFactoryString(0).Contains("doKpCal") Then
                        ' Same five-field layout as doKiCal.
                        .tbAVC6_KpCalLowDp.Text = .tbAVC5_KpCalLowDp.Text
                        AVC6_KpCalLowDp = ReadFactoryString(1)

                        .tbAVC6_KpCalLowIntegral.Text = .tbAVC5_KpCalLowIntegral.Text
                        AVC6_KpCalLowIntegral = ReadFactoryString(2)

                        .tbAVC6_KpCalHighDp.Text = .tbAVC5_KpCalHighDp.Text
                        AVC6_KpCalHighDp = ReadFactoryString(3)

                        .tbAVC6_KpCalHighIntegral.Text = .tbAVC5_KpCalHighIntegral.Text
                        AVC6_KpCalHighIntegral = ReadFactoryString(4)

                        .tbAVC6_KpCalFilter.Text = .tbAVC5_KpCalFilter.Text
                        AVC6_KpCalFilter = ReadFactoryString(5)

#End Region
#Region "doSet"
                    ElseIf ReadFactoryString(0).Contains("doSet") Then
                        ' Six doSet fields, each box taken from the user's matching box.
                        .tbAVC6_doSetValue.Text = .tbAVC5_doSetValue.Text
                        AVC6_doSetValue = ReadFactoryString(1)

                        .tbAVC6_doSetMinVolHighFvDevPercent.Text = .tbAVC5_doSetMinVolHighFvDevPercent.Text
                        AVC6_doSetMinVolHighFvDevPercent = ReadFactoryString(2)

                        .tbAVC6_doSetMinVolHighFvTimeout.Text = .tbAVC5_doSetMinVolHighFvTimeout.Text
                        AVC6_doSetMinVolHighFvTimeout = ReadFactoryString(3)

                        .tbAVC6_doSetReBeepIntervalMins.Text = .tbAVC5_doSetReBeepIntervalMins.Text
                        AVC6_doSetReBeepIntervalMins = ReadFactoryString(4)

                        .tbAVC6_doSetReBeepExpMins.Text = .tbAVC5_doSetReBeepExpMins.Text
                        AVC6_doSetReBeepExpMins = ReadFactoryString(5)

                        .tbAVC6_doSetSashClosedLedColor.Text = .tbAVC5_doSetSashClosedLedColor.Text
                        AVC6_doSetSashClosedLedColor = ReadFactoryString(6)
#End Region

#Region "vavcfg"
                    ElseIf ReadFactoryString(0).Contains("vavCfg") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim

                        ' In the factory data, each config is spread over several lines, one per
                        ' group, with a group name in field 2. "vavCfg=0,set,a,b,c" gives setpoint
                        ' a, minimum volume b and maximum volume c. Values therefore start at
                        ' field 3 here, not at field 2 as on the user file's single line.
                        Select Case ReadFactoryString(1)
                            ' The config index is trimmed above and matched as exact text. Then
                            ' the group name in field 2 picks which boxes this line touches.
                            Case "0"
                                'trim the text field before scanning to prevent carriage returns
                                ReadFactoryString(2) = ReadFactoryString(2).Trim
                                ' Group names are set, cfmalrm, cfmdev, fvalrm, fvdev and
                                ' sashalrm. Any other name matches nothing, and the line is
                                ' ignored. Each alarm group holds five values in fields 3 to 7, in
                                ' delay first.
                                Select Case ReadFactoryString(2)
                                    Case "set"
                                        ' For "vavCfg=0,set,450,200,900", the setpoint box shows
                                        ' the user's value, while AVC6_vavCfg0Setpoint holds 450,
                                        ' the minimum volume 200 and the maximum 900.
                                        .tbAVC6_vavCfg0Setpoint.Text = .tbAVC5_vavCfg0Setpoint.Text
                                        AVC6_vavCfg0Setpoint = ReadFactoryString(3)

                                        .tbAVC6_vavCfg0CfmMinVol.Text = .tbAVC5_vavCfg0CfmMinVol.Text
                                        AVC6_vavCfg0CfmMinVol = ReadFactoryString(4)

                                        .tbAVC6_vavCfg0CfmMaxVol.Text = .tbAVC5_vavCfg0CfmMaxVol.Text
                                        AVC6_vavCfg0CfmMaxVol = ReadFactoryString(5)

                                    Case "cfmalrm"
                                        ' For the cfmalrm group, fields 3 to 7 hold in delay, out
                                        ' delay, lower limit, upper limit and enable.
                                        .tbAVC6_vavCfg0CfmAlarmInDelay.Text = .tbAVC5_vavCfg0CfmAlarmInDelay.Text
                                        AVC6_vavCfg0CfmAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg0CfmAlarmOutDelay.Text = .tbAVC5_vavCfg0CfmAlarmOutDelay.Text
                                        AVC6_vavCfg0CfmAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text = .tbAVC5_vavCfg0CfmAlarmLowerLimit.Text
                                        AVC6_vavCfg0CfmAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text = .tbAVC5_vavCfg0CfmAlarmUpperLimit.Text
                                        AVC6_vavCfg0CfmAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg0CfmAlarmEnable.Text = .tbAVC5_vavCfg0CfmAlarmEnable.Text
                                        AVC6_vavCfg0CfmAlarmEnable = ReadFactoryString(7)

                                    Case "cfmdev"
                                        ' The cfmdev group uses the same five-value order, from
                                        ' the older-model deviation boxes.
                                        .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text = .tbAVC5_vavCfg0CfmDevAlarmInDelay.Text
                                        AVC6_vavCfg0CfmDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text = .tbAVC5_vavCfg0CfmDevAlarmOutDelay.Text
                                        AVC6_vavCfg0CfmDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text = .tbAVC5_vavCfg0CfmDevAlarmLowerLimit.Text
                                        AVC6_vavCfg0CfmDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text = .tbAVC5_vavCfg0CfmDevAlarmUpperLimit.Text
                                        AVC6_vavCfg0CfmDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg0CfmDevAlarmEnable.Text = .tbAVC5_vavCfg0CfmDevAlarmEnabled.Text
                                        AVC6_vavCfg0CfmDevAlarmEnable = ReadFactoryString(7)

                                    Case "fvalrm"
                                        ' The fvalrm group uses the same five-value order.
                                        .tbAVC6_vavCfg0FvAlarmInDelay.Text = .tbAVC5_vavCfg0FvAlarmInDelay.Text
                                        AVC6_vavCfg0FvAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg0FvAlarmOutDelay.Text = .tbAVC5_vavCfg0FvAlarmOutDelay.Text
                                        AVC6_vavCfg0FvAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg0FvAlarmLowerLimit.Text = .tbAVC5_vavCfg0FvAlarmLowerLimit.Text
                                        AVC6_vavCfg0FvAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg0FvAlarmUpperLimit.Text = .tbAVC5_vavCfg0FvAlarmUpperLimit.Text
                                        AVC6_vavCfg0FvAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg0FvAlarmEnable.Text = .tbAVC5_vavCfg0FvAlarmEnabled.Text
                                        AVC6_vavCfg0FvAlarmEnable = ReadFactoryString(7)

                                    Case "fvdev"
                                        ' The fvdev group uses the same five-value order.
                                        .tbAVC6_vavCfg0FvDevAlarmInDelay.Text = .tbAVC5_vavCfg0FvDevAlarmInDelay.Text
                                        AVC6_vavCfg0FvDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text = .tbAVC5_vavCfg0FvDevAlarmOutDelay.Text
                                        AVC6_vavCfg0FvDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text = .tbAVC5_vavCfg0FvDevAlarmLowerLimit.Text
                                        AVC6_vavCfg0FvDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text = .tbAVC5_vavCfg0FvDevAlarmUpperLimit.Text
                                        AVC6_vavCfg0FvDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg0FvDevAlarmEnable.Text = .tbAVC5_vavCfg0FvDevAlarmEnabled.Text
                                        AVC6_vavCfg0FvDevAlarmEnable = ReadFactoryString(7)

                                    Case "sashalrm"
                                        ' The sashalrm group carries one more value than the
                                        ' others.
                                        .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text = .tbAVC5_vavCfg0SashPositionAlarmInDelay.Text
                                        AVC6_vavCfg0SashPositionAlarmIndelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text = .tbAVC5_vavCfg0SashPositionAlarmOutDelay.Text
                                        AVC6_vavCfg0SashPositionAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text = .tbAVC5_vavCfg0SashPositionAlarmLowerLimit.Text
                                        AVC6_vavCfg0SashPositionAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text = .tbAVC5_vavCfg0SashPositionAlarmUpperLimit.Text
                                        AVC6_vavCfg0SashPositionAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg0SashPositionAlarmEnable.Text = .tbAVC5_vavCfg0SashPositionAlarmEnabled.Text
                                        AVC6_vavCfg0SashPositinAlarmEnable = ReadFactoryString(7)

                                        ' Relay inverted sits on the sashalrm line as field 8 in
                                        ' the factory data, whereas on the user file's line it is
                                        ' the last value.
                                        .tbAVC6_vavCfg0RelayInverted.Text = .tbAVC5_vavCfg0RelayInverted.Text
                                        ' Field 8 needs a nine-field line. With eight fields, the
                                        ' five sash values are set and the relay pair is skipped.
                                        AVC6_vavCfg0RelayInverted = ReadFactoryString(8)

                                End Select

                            ' Same group layout as config 0.
                            Case "1"
                                'trim the text field before scanning to prevent carriage returns
                                ReadFactoryString(2) = ReadFactoryString(2).Trim
                                Select Case ReadFactoryString(2)
                                    Case "set"
                                        ' Config 1 repeats the config 0 group handling with its
                                        ' own boxes.
                                        .tbAVC6_vavCfg1Setpoint.Text = .tbAVC5_vavCfg1Setpoint.Text
                                        AVC6_vavCfg1Setpoint = ReadFactoryString(3)

                                        .tbAVC6_vavCfg1CfmMinVol.Text = .tbAVC5_vavCfg1CfmMinVol.Text
                                        AVC6_vavCfg1CfmMinVol = ReadFactoryString(4)

                                        .tbAVC6_vavCfg1CfmMaxVol.Text = .tbAVC5_vavCfg1CfmMaxVol.Text
                                        AVC6_vavCfg1CfmMaxVol = ReadFactoryString(5)

                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg1CfmAlarmInDelay.Text = .tbAVC5_vavCfg1CfmAlarmInDelay.Text
                                        AVC6_vavCfg1CfmAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg1CfmAlarmOutDelay.Text = .tbAVC5_vavCfg1CfmAlarmOutDelay.Text
                                        AVC6_vavCfg1CfmAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text = .tbAVC5_vavCfg1CfmAlarmLowerLimit.Text
                                        AVC6_vavCfg1CfmAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text = .tbAVC5_vavCfg1CfmAlarmUpperLimit.Text
                                        AVC6_vavCfg1CfmAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg1CfmAlarmEnable.Text = .tbAVC5_vavCfg1CfmAlarmEnabled.Text
                                        AVC6_vavCfg1CfmAlarmEnable = ReadFactoryString(7)

                                    Case "cfmdev"
                                        .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text = .tbAVC5_vavCfg1CfmDevAlarmInDelay.Text
                                        AVC6_vavCfg1CfmDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text = .tbAVC5_vavCfg1CfmDevAlarmOutDelay.Text
                                        AVC6_vavCfg1CfmDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text = .tbAVC5_vavCfg1CfmDevAlarmLowerLimit.Text
                                        AVC6_vavCfg1CfmDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text = .tbAVC5_vavCfg1CfmDevAlarmUpperLimit.Text
                                        AVC6_vavCfg1CfmDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg1CfmDevAlarmEnable.Text = .tbAVC5_vavCfg1CfmDevAlarmEnabled.Text
                                        AVC6_vavCfg1CfmDevAlarmEnable = ReadFactoryString(7)

                                    Case "fvalrm"
                                        .tbAVC6_vavCfg1FvAlarmInDelay.Text = .tbAVC5_vavCfg1FvAlarmInDelay.Text
                                        AVC6_vavCfg1FvAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg1FvAlarmOutDelay.Text = .tbAVC5_vavCfg1FvAlarmOutDelay.Text
                                        AVC6_vavCfg1FvAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg1FvAlarmLowerLimit.Text = .tbAVC5_vavCfg1FvAlarmLowerLimit.Text
                                        AVC6_vavCfg1FvAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg1FvAlarmUpperLimit.Text = .tbAVC5_vavCfg1FvAlarmUpperLimit.Text
                                        AVC6_vavCfg1FvAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg1FvAlarmEnable.Text = .tbAVC5_vavCfg1FvAlarmEnabled.Text
                                        AVC6_vavCfg1FvAlarmEnable = ReadFactoryString(7)

                                    Case "fvdev"
                                        .tbAVC6_vavCfg1FvDevAlarmInDelay.Text = .tbAVC5_vavCfg1FvDevAlarmInDelay.Text
                                        AVC6_vavCfg1FvDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text = .tbAVC5_vavCfg1FvDevAlarmOutDelay.Text
                                        AVC6_vavCfg1FvDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text = .tbAVC5_vavCfg1FvDevAlarmLowerLimit.Text
                                        AVC6_vavCfg1FvDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text = .tbAVC5_vavCfg1FvDevAlarmUpperLimit.Text
                                        AVC6_vavCfg1FvDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg1FvDevAlarmEnable.Text = .tbAVC5_vavCfg1FvDevAlarmEnabled.Text
                                        AVC6_vavCfg1FvDevAlarmEnable = ReadFactoryString(7)

                                    Case "sashalrm"
                                        .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text = .tbAVC5_vavCfg1SashPositionAlarmInDelay.Text
                                        AVC6_vavCfg1SashPositionAlarmIndelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text = .tbAVC5_vavCfg1SashPositionAlarmOutDelay.Text
                                        AVC6_vavCfg1SashPositionAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text = .tbAVC5_vavCfg1SashPositionAlarmLowerLimit.Text
                                        AVC6_vavCfg1SashPositionAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text = .tbAVC5_vavCfg1SashPositionAlarmUpperLimit.Text
                                        AVC6_vavCfg1SashPositionAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg1SashPositionAlarmEnable.Text = .tbAVC5_vavCfg1SashPositionAlarmEnabled.Text
                                        AVC6_vavCfg1SashPositinAlarmEnable = ReadFactoryString(7)

                                        .tbAVC6_vavCfg1RelayInverted.Text = .tbAVC5_vavCfg1RelayInverted.Text
                                        AVC6_vavCfg1RelayInverted = ReadFactoryString(8)


                                End Select

                            ' Same group layout as config 0.
                            Case "2"
                                'trim the text field before scanning to prevent carriage returns
                                ReadFactoryString(2) = ReadFactoryString(2).Trim
                                Select Case ReadFactoryString(2)
                                    Case "set"
                                        ' Config 2 repeats the config 0 group handling.
                                        .tbAVC6_vavCfg2Setpoint.Text = .tbAVC5_vavCfg2Setpoint.Text
                                        AVC6_vavCfg2Setpoint = ReadFactoryString(3)

                                        .tbAVC6_vavCfg2CfmMinVol.Text = .tbAVC5_vavCfg2CfmMinVol.Text
                                        AVC6_vavCfg2CfmMinVol = ReadFactoryString(4)

                                        .tbAVC6_vavCfg2CfmMaxVol.Text = .tbAVC5_vavCfg2CfmMaxVol.Text
                                        AVC6_vavCfg2CfmMaxVol = ReadFactoryString(5)


                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg2CfmAlarmInDelay.Text = .tbAVC5_vavCfg2CfmAlarmInDelay.Text
                                        AVC6_vavCfg2CfmAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg2CfmAlarmOutDelay.Text = .tbAVC5_vavCfg2CfmAlarmOutDelay.Text
                                        AVC6_vavCfg2CfmAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text = .tbAVC5_vavCfg2CfmAlarmLowerLimit.Text
                                        AVC6_vavCfg2CfmAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text = .tbAVC5_vavCfg2CfmAlarmUpperLimit.Text
                                        AVC6_vavCfg2CfmAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg2CfmAlarmEnable.Text = .tbAVC5_vavCfg2CfmAlarmEnabled.Text
                                        AVC6_vavCfg2CfmAlarmEnable = ReadFactoryString(7)

                                    Case "cfmdev"
                                        .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text = .tbAVC5_vavCfg2CfmDevAlarmInDelay.Text
                                        AVC6_vavCfg2CfmDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text = .tbAVC5_vavCfg2CfmDevAlarmOutDelay.Text
                                        AVC6_vavCfg2CfmDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text = .tbAVC5_vavCfg2CfmDevAlarmLowerLimit.Text
                                        AVC6_vavCfg2CfmDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text = .tbAVC5_vavCfg2CfmDevAlarmUpperLimit.Text
                                        AVC6_vavCfg2CfmDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg2CfmDevAlarmEnable.Text = .tbAVC5_vavCfg2CfmDevAlarmEnabled.Text
                                        AVC6_vavCfg2CfmDevAlarmEnable = ReadFactoryString(7)

                                    Case "fvalrm"
                                        .tbAVC6_vavCfg2FvAlarmInDelay.Text = .tbAVC5_vavCfg2FvAlarmInDelay.Text
                                        AVC6_vavCfg2FvAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg2FvAlarmOutDelay.Text = .tbAVC5_vavCfg2FvAlarmOutDelay.Text
                                        AVC6_vavCfg2FvAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg2FvAlarmLowerLimit.Text = .tbAVC5_vavCfg2FvAlarmLowerLimit.Text
                                        AVC6_vavCfg2FvAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg2FvAlarmUpperLimit.Text = .tbAVC5_vavCfg2FvAlarmUpperLimit.Text
                                        AVC6_vavCfg2FvAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg2FvAlarmEnable.Text = .tbAVC5_vavCfg2FvAlarmEnabled.Text
                                        AVC6_vavCfg2FvAlarmEnable = ReadFactoryString(7)

                                    Case "fvdev"
                                        .tbAVC6_vavCfg2FvDevAlarmInDelay.Text = .tbAVC5_vavCfg2FvDevAlarmInDelay.Text
                                        AVC6_vavCfg2FvDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text = .tbAVC5_vavCfg2FvDevAlarmOutDelay.Text
                                        AVC6_vavCfg2FvDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text = .tbAVC5_vavCfg2FvDevAlarmLowerLimit.Text
                                        AVC6_vavCfg2FvDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text = .tbAVC5_vavCfg2FvDevAlarmUpperLimit.Text
                                        AVC6_vavCfg2FvDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg2FvDevAlarmEnable.Text = .tbAVC5_vavCfg2FvDevAlarmEnabled.Text
                                        AVC6_vavCfg2FvDevAlarmEnable = ReadFactoryString(7)

                                    Case "sashalrm"
                                        .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text = .tbAVC5_vavCfg2SashPositionAlarmInDelay.Text
                                        AVC6_vavCfg2SashPositionAlarmIndelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text = .tbAVC5_vavCfg2SashPositionAlarmOutDelay.Text
                                        AVC6_vavCfg2SashPositionAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text = .tbAVC5_vavCfg2SashPositionAlarmLowerLimit.Text
                                        AVC6_vavCfg2SashPositionAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text = .tbAVC5_vavCfg2SashPositionAlarmUpperLimit.Text
                                        AVC6_vavCfg2SashPositionAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg2SashPositionAlarmEnable.Text = .tbAVC5_vavCfg2SashPositionAlarmEnabled.Text
                                        AVC6_vavCfg2SashPositinAlarmEnable = ReadFactoryString(7)

                                        .tbAVC6_vavCfg2RelayInverted.Text = .tbAVC5_vavCfg2RelayInverted.Text
                                        AVC6_vavCfg2RelayInverted = ReadFactoryString(8)

                                End Select

                            ' Same group layout as config 0.
                            Case "3"
                                'trim the text field before scanning to prevent carriage returns
                                ReadFactoryString(2) = ReadFactoryString(2).Trim
                                Select Case ReadFactoryString(2)
                                    Case "set"
                                        ' Config 3 repeats the config 0 group handling. A factory
                                        ' index outside 0 to 3 reaches no case.
                                        .tbAVC6_vavCfg3Setpoint.Text = .tbAVC5_vavCfg3Setpoint.Text
                                        AVC6_vavCfg3Setpoint = ReadFactoryString(3)

                                        .tbAVC6_vavCfg3CfmMinVol.Text = .tbAVC5_vavCfg3CfmMinVol.Text
                                        AVC6_vavCfg3CfmMinVol = ReadFactoryString(4)

                                        .tbAVC6_vavCfg3CfmMaxVol.Text = .tbAVC5_vavCfg3CfmMaxVol.Text
                                        AVC6_vavCfg3CfmMaxVol = ReadFactoryString(5)


                                    Case "cfmalrm"
                                        .tbAVC6_vavCfg3CfmAlarmInDelay.Text = .tbAVC5_vavCfg3CfmAlarmInDelay.Text
                                        AVC6_vavCfg3CfmAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg3CfmAlarmOutDelay.Text = .tbAVC5_vavCfg3CfmAlarmOutDelay.Text
                                        AVC6_vavCfg3CfmAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text = .tbAVC5_vavCfg3CfmAlarmLowerLimit.Text
                                        AVC6_vavCfg3CfmAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text = .tbAVC5_vavCfg3CfmAlarmUpperLimit.Text
                                        AVC6_vavCfg3CfmAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg3CfmAlarmEnable.Text = .tbAVC5_vavCfg3CfmAlarmEnabled.Text
                                        AVC6_vavCfg3CfmAlarmEnable = ReadFactoryString(7)

                                    Case "cfmdev"
                                        .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text = .tbAVC5_vavCfg3CfmDevAlarmInDelay.Text
                                        AVC6_vavCfg3CfmDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text = .tbAVC5_vavCfg3CfmDevAlarmOutDelay.Text
                                        AVC6_vavCfg3CfmDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text = .tbAVC5_vavCfg3CfmDevAlarmLowerLimit.Text
                                        AVC6_vavCfg3CfmDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text = .tbAVC5_vavCfg3CfmDevAlarmUpperLimit.Text
                                        AVC6_vavCfg3CfmDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg3CfmDevAlarmEnable.Text = .tbAVC5_vavCfg3CfmDevAlarmEnabled.Text
                                        AVC6_vavCfg3CfmDevAlarmEnable = ReadFactoryString(7)

                                    Case "fvalrm"
                                        .tbAVC6_vavCfg3FvAlarmInDelay.Text = .tbAVC5_vavCfg3FvAlarmInDelay.Text
                                        AVC6_vavCfg3FvAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg3FvAlarmOutDelay.Text = .tbAVC5_vavCfg3FvAlarmOutDelay.Text
                                        AVC6_vavCfg3FvAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg3FvAlarmLowerLimit.Text = .tbAVC5_vavCfg3FvAlarmLowerLimit.Text
                                        AVC6_vavCfg3FvAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg3FvAlarmUpperLimit.Text = .tbAVC5_vavCfg3FvAlarmUpperLimit.Text
                                        AVC6_vavCfg3FvAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg3FvAlarmEnable.Text = .tbAVC5_vavCfg3FvAlarmEnabled.Text
                                        AVC6_vavCfg3FvAlarmEnable = ReadFactoryString(7)

                                    Case "fvdev"
                                        .tbAVC6_vavCfg3FvDevAlarmInDelay.Text = .tbAVC5_vavCfg3FvDevAlarmInDelay.Text
                                        AVC6_vavCfg3FvDevAlarmInDelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text = .tbAVC5_vavCfg3FvDevAlarmOutDelay.Text
                                        AVC6_vavCfg3FvDevAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text = .tbAVC5_vavCfg3FvDevAlarmLowerLimit.Text
                                        AVC6_vavCfg3FvDevAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text = .tbAVC5_vavCfg3FvDevAlarmUpperLimit.Text
                                        AVC6_vavCfg3FvDevAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg3FvDevAlarmEnable.Text = .tbAVC5_vavCfg3FvDevAlarmEnabled.Text
                                        AVC6_vavCfg3FvDevAlarmEnable = ReadFactoryString(7)

                                    Case "sashalrm"
                                        .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text = .tbAVC5_vavCfg3SashPositionAlarmInDelay.Text
                                        AVC6_vavCfg3SashPositionAlarmIndelay = ReadFactoryString(3)

                                        .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text = .tbAVC5_vavCfg3SashPositionAlarmOutDelay.Text
                                        AVC6_vavCfg3SashPositionAlarmOutDelay = ReadFactoryString(4)

                                        .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text = .tbAVC5_vavCfg3SashPositionAlarmLowerLimit.Text
                                        AVC6_vavCfg3SashPositionAlarmLowerLimit = ReadFactoryString(5)

                                        .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text = .tbAVC5_vavCfg3SashPositionAlarmUpperLimit.Text
                                        AVC6_vavCfg3SashPositionAlarmUpperLimit = ReadFactoryString(6)

                                        .tbAVC6_vavCfg3SashPositionAlarmEnable.Text = .tbAVC5_vavCfg3SashPositionAlarmEnabled.Text
                                        AVC6_vavCfg3SashPositinAlarmEnable = ReadFactoryString(7)

                                        .tbAVC6_vavCfg3RelayInverted.Text = .tbAVC5_vavCfg3RelayInverted.Text
                                        AVC6_vavCfg3RelayInverted = ReadFactoryString(8)

                                End Select

                        End Select
#End Region

                    ElseIf ReadFactoryString(0).Contains("cfmAlrm") Then
                        ' Same seven fields as the user pass, out delay first.
                        .tbAVC6_cfmAlrmOutDelay.Text = .tbAVC5_cfmAlrmOutDelay.Text
                        ' For "cfmAlrm=5,10,...", AVC6_cfmAlrmOutDelay holds 5 and the in delay
                        ' 10, while the boxes show the user's values.
                        AVC6_cfmAlrmOutDelay = ReadFactoryString(1)

                        .tbAVC6_cfmAlrmInDelay.Text = .tbAVC5_cfmAlrmInDelay.Text
                        AVC6_cfmAlrmIndelay = ReadFactoryString(2)

                        .tbAVC6_cfmAlrmLowerThreshold.Text = .tbAVC5_cfmAlrmLowerThreshold.Text
                        AVC6_cfmAlrmLowerthreshold = ReadFactoryString(3)

                        .tbAVC6_cfmAlrmUpperThreshold.Text = .tbAVC5_cfmAlrmUpperThreshold.Text
                        AVC6_cfmAlrmUpperThreshold = ReadFactoryString(4)

                        .tbAVC6_cfmAlrmPolarity.Text = .tbAVC5_cfmAlrmPolarity.Text
                        AVC6_cfmAlrmPolarity = ReadFactoryString(5)

                        .tbAVC6_cfmAlrmEnabled.Text = .tbAVC5_cfmAlrmEnabled.Text
                        AVC6_cfmAlrmEnabled = ReadFactoryString(6)

                        .tbAVC6_cfmAlrmStatus.Text = .tbAVC5_cfmAlrmStatus.Text
                        AVC6_cfmAlrmStatus = ReadFactoryString(7)

                    ElseIf ReadFactoryString(0).Contains("devAlrm") Then
                        ' Same seven fields as cfmAlrm, out delay first.
                        .tbAVC6_devAlrmOutDelay.Text = .tbAVC5_devAlrmOutDelay.Text
                        ' Same copy-and-store order as cfmAlrm.
                        AVC6_devAlrmOutDelay = ReadFactoryString(1)

                        .tbAVC6_devAlrmInDelay.Text = .tbAVC5_devAlrmInDelay.Text
                        AVC6_devAlrmIndelay = ReadFactoryString(2)

                        .tbAVC6_devAlrmLowerThreshold.Text = .tbAVC5_devAlrmLowerThreshold.Text
                        AVC6_devAlrmLowerthreshold = ReadFactoryString(3)

                        .tbAVC6_devAlrmUpperThreshold.Text = .tbAVC5_devAlrmUpperThreshold.Text
                        AVC6_devAlrmUpperThreshold = ReadFactoryString(4)

                        .tbAVC6_devAlrmPolarity.Text = .tbAVC5_devAlrmPolarity.Text
                        AVC6_devAlrmPolarity = ReadFactoryString(5)

                        .tbAVC6_devAlrmEnabled.Text = .tbAVC5_devAlrmEnabled.Text
                        AVC6_devAlrmEnabled = ReadFactoryString(6)

                        .tbAVC6_devAlrmStatus.Text = .tbAVC5_devAlrmStatus.Text
                        AVC6_devAlrmStatus = ReadFactoryString(7)

                    ElseIf ReadFactoryString(0).Contains("EnrgConsAlrm") Then
                        ' Seven fields in 1 to 7, each box taken from the user's matching box.
                        .tbAVC6_EnrgConsAlrmState.Text = .tbAVC5_EnrgConsAlrmState.Text
                        ' In delay comes before out delay, as on the user line.
                        AVC6_EnrgConsAlrmState = ReadFactoryString(1)

                        .tbAVC6_EnrgConsAlrmEnabled.Text = .tbAVC5_EnrgConsAlrmEnabled.Text
                        AVC6_EnrgConsAlrmEnabled = ReadFactoryString(2)

                        .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text = .tbAVC5_EnrgConsAlrmSensorDigitalInput.Text
                        AVC6_EnrgConsAlrmSensorDigitalInput = ReadFactoryString(3)

                        .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text = .tbAVC5_EnrgConsAlrmPresenceDetectedState.Text
                        AVC6_EnrgConsAlrmPresenceDetectedState = ReadFactoryString(4)

                        .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text = .tbAVC5_EnrgConsAlrmSashMaxOpenTrigger.Text
                        AVC6_EnrgConsAlrmSashMaxOpenTrigger = ReadFactoryString(5)

                        .tbAVC6_EnrgConsAlrmInDelay.Text = .tbAVC5_EnrgConsAlrmInDelay.Text
                        AVC6_EnrgConsAlrmInDelay = ReadFactoryString(6)

                        .tbAVC6_EnrgConsAlrmOutDelay.Text = .tbAVC5_EnrgConsAlrmOutDelay.Text
                        AVC6_EnrgConsAlrmOutDelay = ReadFactoryString(7)

                    ElseIf ReadFactoryString(0).Contains("sashDef") Then
                        ' These take the older-model box text, which the user pass filled through
                        ' ConvertToLinearUiUnits. The six dimension fields therefore receive the
                        ' converted text, not the raw file value.
                        .tbAVC6_sashDefMaxVertWidthFt.Text = .tbAVC5_sashDefMaxVertWidthFt.Text
                        ' The box holds the converted user text, while this global holds the raw
                        ' factory field with no unit conversion.
                        AVC6_sashDefMaxVertWidthFt = ReadFactoryString(1)

                        .tbAVC6_sashDefMaxVertHeightFt.Text = .tbAVC5_sashDefMaxVertHeightFt.Text
                        AVC6_sashDefMaxVertHeightFt = ReadFactoryString(2)

                        .tbAVC6_sashDefAirFoilSlotHeightFt.Text = .tbAVC5_sashDefAirFoilSlotHeightFt.Text
                        AVC6_sashDefAirFoilSlotHeightFt = ReadFactoryString(3)

                        .tbAVC6_sashDefBypassSlotHeightFt.Text = .tbAVC5_sashDefBypassSlotHeightFt.Text
                        AVC6_sashDefBypassSlotHeightFt = ReadFactoryString(4)

                        .tbAVC6_sashDefMaxHorzWidthFt.Text = .tbAVC5_sashDefMaxHorzWidthFt.Text
                        AVC6_sashDefMaxHorzWidthFt = ReadFactoryString(5)

                        .tbAVC6_sashDefMaxHorzHeightFt.Text = .tbAVC5_sashDefMaxHorzHeightFt.Text
                        AVC6_sashDefMaxHorzHeightFt = ReadFactoryString(6)

                        .tbAVC6_sashDefSashMode.Text = .tbAVC5_sashDefSashMode.Text
                        AVC6_sashDefSashMode = ReadFactoryString(7)

                        .tbAVC6_sashDefFvOpenAreaAdjust.Text = .tbAVC5_sashDefFvOpenAreaAdjust.Text
                        AVC6_sashDefFvOpenAreaAdjust = ReadFactoryString(8)

                        .tbAVC6_sashDefSashSensorFaultEnable.Text = .tbAVC5_sashDefSashSensorFaultEnable.Text
                        AVC6_sashDefSashSensorFaultEnable = ReadFactoryString(9)

                        .tbAVC6_sashDefMaxVertOpenRaw.Text = .tbAVC5_sashDefMaxVertOpenRaw.Text
                        AVC6_sashDefMaxVertOpenRaw = ReadFactoryString(10)

                        .tbAVC6_sashDefMinVertOpenRaw.Text = .tbAVC5_sashDefMinVertOpenRaw.Text
                        AVC6_sashDefMinVertOpenRaw = ReadFactoryString(11)

                        .tbAVC6_sashDefMaxHorzOpenRaw.Text = .tbAVC5_sashDefMaxHorzOpenRaw.Text
                        AVC6_sashDefMaxHorzOpenRaw = ReadFactoryString(12)

                        .tbAVC6_sashDefMinHorzOpenRaw.Text = .tbAVC5_sashDefMinHorzOpenRaw.Text
                        AVC6_sashDefMinHorzOpenRaw = ReadFactoryString(13)

                        ' Field 14 exists only on the factory sashDef line, so the factory value
                        ' is shown.
                        .tbAVC6_sashDefVertSashSensors.Text = ReadFactoryString(14)
                        ' Field 14 needs a fifteen-field line. With fewer, the thirteen earlier
                        ' pairs are set and this one is skipped.
                        AVC6_sashDefVertSashSensors = ReadFactoryString(14)

                    ElseIf ReadFactoryString(0).Contains("avSet") Then

                        ' The mode global takes the user's value from the form, whereas the other
                        ' two avSet globals keep the factory fields.
                        .tbAVC6_avSet1_Mode.Text = .tbAVC5_avSet1_Mode.Text
                        ' This global is read back from the box set on the line before, so it
                        ' equals the older-model mode text.
                        AVC6_avSet1_Mode = .tbAVC6_avSet1_Mode.Text

                        .tbAVC6_avSet2_oosMinSashPercent.Text = .tbAVC5_avSet2_oosMinSashPercent.Text
                        AVC6_avSet2_oosMinSashPercent = ReadFactoryString(2)

                        .tbAVC6_avSet3_oosVolCtrlStpt.Text = .tbAVC5_avSet3_oosVolCtrlStpt.Text
                        AVC6_avSet3_oosVolCtrlStpt = ReadFactoryString(3)

                    ElseIf ReadFactoryString(0).Contains("lfecCut") Then
                        ' The boxes copy the user's text, while the factory numbers are stored
                        ' after CDbl.
                        .tbAVC6_LFECCutDisable_1_2.Text = .tbAVC5_LFECCutDisable_1_2.Text
                        ' Factory numbers go through CDbl with the current culture, like the user
                        ' values. A resource value that does not parse throws, and that exception
                        ' is not caught here.
                        Factory_LFECCutDisable1_2 = CDbl(ReadFactoryString(1))


                        .tbAVC6_LFECCutEnable_1_2.Text = .tbAVC5_LFECCutEnable_1_2.Text
                        Factory_LFECCutEnable1_2 = CDbl(ReadFactoryString(2))

                        .tbAVC6_LFECCutDisable_3_4.Text = .tbAVC5_LFECCutDisable_3_4.Text
                        Factory_LFECCutDisable3_4 = CDbl(ReadFactoryString(3))

                        .tbAVC6_LFECCutEnable_3_4.Text = .tbAVC5_LFECCutEnable_3_4.Text
                        Factory_LFECCutEnable3_4 = CDbl(ReadFactoryString(4))

                        .tbAVC6_HzToDisableLFEC1SideFlow.Text = .tbAVC5_HzToDisableLFEC1SideFlow.Text
                        Factory_HzToDisableLFEC1SideFlow = CDbl(ReadFactoryString(5))

                        .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = .tbAVC5_ValvePercentToDisableLFEC1SideFlow.Text
                        Factory_ValvePercentToDisableLFEC1SideFlow = CDbl(ReadFactoryString(6))

                    ElseIf ReadFactoryString(0).Contains("lfecOn") Then
                        ' Each box copies the user's channel value, and each Factory_ global gets
                        ' the factory value after CInt.
                        .tbAVC6_lfecOn1.Text = .tbAVC5_lfecOn1.Text
                        ' Same CInt rounding and range rule as the user pass.
                        Factory_lfecOn1 = CInt(ReadFactoryString(1))

                        .tbAVC6_lfecOn2.Text = .tbAVC5_lfecOn2.Text
                        Factory_lfecOn2 = CInt(ReadFactoryString(2))

                        .tbAVC6_lfecOn3.Text = .tbAVC5_lfecOn3.Text
                        Factory_lfecOn3 = CInt(ReadFactoryString(3))

                        .tbAVC6_lfecOn4.Text = .tbAVC5_lfecOn4.Text
                        Factory_lfecOn4 = CInt(ReadFactoryString(4))

                    ElseIf ReadFactoryString(0).Contains("lfecOff") Then
                        ' Four channels, in the same order as lfecOn.
                        .tbAVC6_lfecOff1.Text = .tbAVC5_lfecOff1.Text
                        ' Same CInt rounding and range rule as the user pass.
                        Factory_lfecOff1 = CInt(ReadFactoryString(1))

                        .tbAVC6_lfecOff2.Text = .tbAVC5_lfecOff2.Text
                        Factory_lfecOff2 = CInt(ReadFactoryString(2))

                        .tbAVC6_lfecOff3.Text = .tbAVC5_lfecOff3.Text
                        Factory_lfecOff3 = CInt(ReadFactoryString(3))

                        .tbAVC6_lfecOff4.Text = .tbAVC5_lfecOff4.Text
                        Factory_lfecOff4 = CInt(ReadFactoryString(4))
#Region "actuator"
                    ElseIf ReadFactoryString(0).Contains("actLimit") Then
                        ' Same four fields as the user pass, each box taken from the user's
                        ' matching box.
                        .tbAVC6_actLimit_lo.Text = .tbAVC5_actLimit_lo.Text
                        ' For "actLimit=0,100,10,30", the factory globals hold 0, 100, 10 and 30,
                        ' while the boxes show the user's limits.
                        AVC6_actLimit_lo = ReadFactoryString(1)

                        .tbAVC6_actLimit_hi.Text = .tbAVC5_actLimit_hi.Text
                        AVC6_actLimit_hi = ReadFactoryString(2)

                        .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = .tbAVC5_actLimit_ActuatorDeviationFaultPercent.Text
                        AVC6_actLimit_ActuatorDeviationFaultPercent = ReadFactoryString(3)

                        .tbAVC6_actLimit_ActuatorFaultInDelay.Text = .tbAVC5_actLimit_ActuatorFaultInDelay.Text
                        AVC6_actLimit_ActuatorFaultInDelay = ReadFactoryString(4)

                    ElseIf ReadFactoryString(0).Contains("actOvr") Then
                        ' Two fields, enabled then position.
                        .tbAVC6_actOvr_Enabled.Text = .tbAVC5_actOvr_Enabled.Text
                        AVC6_actOvr_Enabled = ReadFactoryString(1)

                        .tbAVC6_actOvr_Position.Text = .tbAVC5_actOvr_Position.Text
                        AVC6_actOvr_Position = ReadFactoryString(2)
#End Region
                    ElseIf ReadFactoryString(0).Contains("vlvId") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim

                        ' Valve ids 1 and 2 only, with the id text in field 2.
                        Select Case ReadFactoryString(1)
                            Case "1"
                                ' The id box takes the user's text, and the global takes factory
                                ' field 2.
                                .tbAVC6_vlvId1.Text = .tbAVC5_vlvId1.Text
                                AVC6_vlvId1 = ReadFactoryString(2)

                            Case "2"
                                .tbAVC6_vlvId2.Text = .tbAVC5_vlvId2.Text
                                AVC6_vlvId2 = ReadFactoryString(2)
                        End Select

                    ElseIf ReadFactoryString(0).Contains("adjCfm") Then
                        .tbAVC6_adjCfm0.Text = .tbAVC5_adjCfm0.Text
                        ' Both factory values are converted with CDbl into Factory_ globals.
                        Factory_adjCfm0 = CDbl(ReadFactoryString(1))

                        .tbAVC6_adjCfm1.Text = .tbAVC5_adjCfm1.Text
                        Factory_adjCfm1 = CDbl(ReadFactoryString(2))

                    ElseIf ReadFactoryString(0).Contains("cfmBiasSet") Then
                        .tbAVC6_cfmBiasSetValue.Text = .tbAVC5_cfmBiasSetValue.Text
                        ' A single value. The box takes the user's text.
                        AVC6_cfmBiasSetValue = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("cfmCal") Then
                        'trim the text field before scanning to prevent carriage returns
                        ReadFactoryString(1) = ReadFactoryString(1).Trim

                        Select Case ReadFactoryString(1)
                            Case "0"
                                ' The box copies the user's index text, which is "0" after a user
                                ' cfmCal 0 line.
                                .tbAVC6_CfmCal0.Text = .tbAVC5_CfmCal0.Text
                                ' The index itself is stored, so Factory_CfmCal0 is always 0 and
                                ' Factory_CfmCal1 always 1.
                                Factory_CfmCal0 = CInt(ReadFactoryString(1))

                                .tbAVC6_CfmCal0Ch1_2LowHz.Text = .tbAVC5_CfmCal0Ch1_2LowHz.Text
                                ' The factory calibration points go through CInt, with the same
                                ' rounding as the user pass.
                                Factory_CfmCal0Ch1_2LowHz = CInt(ReadFactoryString(2))

                                .tbAVC6_CfmCal0Ch1_2LowCfm.Text = .tbAVC5_CfmCal0Ch1_2LowCfm.Text
                                Factory_CfmCal0Ch1_2LowCfm = CInt(ReadFactoryString(3))

                                .tbAVC6_CfmCal0Ch1_2HighHz.Text = .tbAVC5_CfmCal0Ch1_2HighHz.Text
                                Factory_CfmCal0Ch1_2HighHz = CInt(ReadFactoryString(4))

                                .tbAVC6_CfmCal0Ch1_2HighCfm.Text = .tbAVC5_CfmCal0Ch1_2HighCfm.Text
                                Factory_CfmCal0Ch1_2HighCfm = CInt(ReadFactoryString(5))

                            Case "1"
                                ' Index 1 uses the same layout for channels 3 and 4.
                                .tbAVC6_CfmCal1.Text = .tbAVC5_CfmCal1.Text
                                Factory_CfmCal1 = CInt(ReadFactoryString(1))

                                .tbAVC6_CfmCal1Ch3_4LowHz.Text = .tbAVC5_CfmCal1Ch3_4LowHz.Text
                                Factory_CfmCal1Ch3_4LowHz = CInt(ReadFactoryString(2))

                                .tbAVC6_CfmCal1Ch3_4LowCfm.Text = .tbAVC5_CfmCal1Ch3_4LowCfm.Text
                                Factory_CfmCal1Ch3_4LowCfm = CInt(ReadFactoryString(3))

                                .tbAVC6_CfmCal1Ch3_4HighHz.Text = .tbAVC5_CfmCal1Ch3_4HighHz.Text
                                Factory_CfmCal1Ch3_4HighHz = CInt(ReadFactoryString(4))

                                .tbAVC6_CfmCal1Ch3_4HighCfm.Text = .tbAVC5_CfmCal1Ch3_4HighCfm.Text
                                Factory_CfmCal1Ch3_4HighCfm = CInt(ReadFactoryString(5))

                        End Select

                    ElseIf ReadFactoryString(0).Contains("maxCfm") Then
                        ' Channels 1 and 2 in field 1, and channels 3 and 4 in field 2, as in the
                        ' user pass.
                        .tbAVC6_maxCfm1_2.Text = .tbAVC5_maxCfm1_2.Text
                        ' Both values are converted with CDbl into Factory_ globals.
                        Factory_maxCfm1_2 = CDbl(ReadFactoryString(1))

                        .tbAVC6_maxCfm3_4.Text = .tbAVC5_maxCfm3_4.Text
                        Factory_maxCfm3_4 = CDbl(ReadFactoryString(2))

                    ElseIf ReadFactoryString(0).Contains("fArea") Then
                        .tbAVC6_DuctArea.Text = .tbAVC5_DuctArea.Text
                        ' A single value, converted with CDbl.
                        Factory_DuctArea = CDbl(ReadFactoryString(1))

                    ElseIf ReadFactoryString(0).Contains("fCut") Then
                        ' Four values in the same order as the user fCut line, each through CDbl.
                        .tbAVC6_Hi_LoCutoffRatio1_2.Text = .tbAVC5_Hi_LoCutoffRatio1_2.Text
                        Factory_Hi_LoCutoffRatio1_2 = CDbl(ReadFactoryString(1))

                        .tbAVC6_Hi_LoCutoffRatio3_4.Text = .tbAVC5_Hi_LoCutoffRatio3_4.Text
                        Factory_Hi_LoCutoffRatio3_4 = CDbl(ReadFactoryString(2))

                        .tbAVC6_MinFreq1_2.Text = .tbAVC5_MinFreq1_2.Text
                        Factory_MinFreq1_2 = CDbl(ReadFactoryString(3))

                        .tbAVC6_MinFreq3_4.Text = .tbAVC5_MinFreq3_4.Text
                        Factory_MinFreq3_4 = CDbl(ReadFactoryString(4))

                    ElseIf ReadFactoryString(0).Contains("flFact") Then
                        .tbAVC6_flFactor.Text = .tbAVC5_flFactor.Text
                        ' Kept as text, like the user flFact value.
                        AVC6_flFactor = ReadFactoryString(1)

#Region "filtc"
                    ElseIf ReadFactoryString(0).Contains("filtc") Then
                        ' Seven filter fields, each box taken from the user's matching box.
                        .tbAVC6_DisplayedCfmFilter.Text = .tbAVC5_DisplayedCfmFilter.Text
                        ' For "filtc=1,2,3,4,5,6,7", the AVC6_ filter globals hold 1 to 7 in
                        ' order, while the boxes show the user's filters.
                        AVC6_DisplayedCfmFilter = ReadFactoryString(1)

                        .tbAVC6_AoCfmFilter.Text = .tbAVC5_AoCfmFilter.Text
                        AVC6_AoCfmFilter = ReadFactoryString(2)

                        .tbAVC6_DisplayedFvFilter.Text = .tbAVC5_DisplayedFvFilter.Text
                        AVC6_DisplayedFvFilter = ReadFactoryString(3)

                        .tbAVC6_AOFvFilter.Text = .tbAVC5_AOFvFilter.Text
                        AVC6_AOFvFilter = ReadFactoryString(4)

                        .tbAVC6_DisplayedFaceOpenAreaFilter.Text = .tbAVC5_DisplayedFaceOpenAreaFilter.Text
                        AVC6_DisplayedFaceOpenAreaFilter = ReadFactoryString(5)

                        .tbAVC6_AoFaceOpenAreaFilter.Text = .tbAVC5_AoFaceOpenAreaFilter.Text
                        AVC6_AoFaceOpenAreaFilter = ReadFactoryString(6)

                        .tbAVC6_DisplayedFvSecondFilter.Text = .tbAVC5_DisplayedFvSecondFilter.Text
                        AVC6_DisplayedFvSecondFilter = ReadFactoryString(7)
#End Region
#Region "flPid"
                    ElseIf ReadFactoryString(0).Contains("flPid") Then
                        ' Same seven-field layout as the user pass.
                        .tbAVC6_flPid_P.Text = .tbAVC5_flPid_P.Text
                        ' Each box takes the user's PID value, and the factory fields fill the
                        ' AVC6_ globals.
                        AVC6_flPid_P = ReadFactoryString(1)

                        .tbAVC6_flPid_I.Text = .tbAVC5_flPid_I.Text
                        AVC6_flPid_I = ReadFactoryString(2)

                        .tbAVC6_flPid_D.Text = .tbAVC5_flPid_D.Text
                        AVC6_flPid_D = ReadFactoryString(3)

                        .tbAVC6_flPid_Action.Text = .tbAVC5_flPid_Action.Text
                        AVC6_flPid_Action = ReadFactoryString(4)

                        .tbAVC6_flPid_DeadBand.Text = .tbAVC5_flPid_DeadBand.Text
                        AVC6_flPid_DeadBand = ReadFactoryString(5)

                        .tbAVC6_flPid_BacPrioLvl.Text = .tbAVC5_flPid_BacPrioLvl.Text
                        AVC6_flPid_BacPrioLvl = ReadFactoryString(6)

                        .tbAVC6_flPid_MinFlow.Text = .tbAVC5_flPid_MinFlow.Text
#End Region
                    ElseIf ReadFactoryString(0).Contains("flUnits") Then
                        ' The four unit boxes take the user's values. The factory fields 1 to 4
                        ' fill the globals.
                        .tbAVC6_BacNetVolUnits.Text = .tbAVC5_BacNetVolUnits.Text
                        AVC6_BacNetVolUnits = ReadFactoryString(1)

                        .tbAVC6_BacNetVelUnits.Text = .tbAVC5_BacNetVelUnits.Text
                        AVC6_BacNetVelUnits = ReadFactoryString(2)

                        .tbAVC6_DisplayVolUnits.Text = .tbAVC5_DisplayVolUnits.Text
                        AVC6_DisplayVolUnits = ReadFactoryString(3)

                        .tbAVC6_DisplayVelUnits.Text = .tbAVC5_DisplayVelUnits.Text
                        AVC6_DisplayVelUnits = ReadFactoryString(4)

                        ' Field 5 exists only on the factory flUnits line, since the user line
                        ' carries four fields, so this box shows the factory value.
                        .tbAVC6_FhDisplayMode.Text = ReadFactoryString(5)
                        AVC6_FhDisplayMode = ReadFactoryString(5)


                    ElseIf ReadFactoryString(0).Contains("ftune") Then
                        .tbAVC6_FtuneFilterMax.Text = .tbAVC5_FtuneFilterMax.Text
                        ' Two values through CDbl, in the same order as the user ftune line.
                        Factory_FtunFilterMax = CDbl(ReadFactoryString(1))

                        .tbAVC6_FtunefAtFilterMax.Text = .tbAVC5_FtunefAtFilterMax.Text
                        Factory_FtunefAtFilterMax = CDbl(ReadFactoryString(2))

                    ElseIf ReadFactoryString(0).Contains("bacBaud") Then
                        .tbAVC6_BACnetSpeed.Text = .tbAVC5_BACnetSpeed.Text
                        ' Three fields as in the user pass. The boxes take the user's text,
                        ' including any name cut short at a comma in the user file.
                        Factory_BACnetSpeed = ReadFactoryString(1)

                        .tbAVC6_BACnetDeviceObjectName.Text = .tbAVC5_BACnetDeviceObjectName.Text
                        Factory_BACnetDeviceObjectName = ReadFactoryString(2)

                        .tbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC5_BACnetDeviceObjectDescription.Text
                        Factory_BACnetDeviceObjectDescription = ReadFactoryString(3)

#Region "BACnetFHSetpoint"
                    ElseIf ReadFactoryString(0).Contains("BACnetFHSetpoint") Then
                        ' Six fields, each box taken from the user's matching box.
                        .tbAVC6_BACnetFHSetpointValue.Text = .tbAVC5_BACnetFHSetpointValue.Text
                        ' Six fields, stored as factory text in the AVC6_ globals.
                        AVC6_BACnetFHSetpointValue = (ReadFactoryString(1))

                        .tbAVC6_BACnetFHSetpointText.Text = .tbAVC5_BACnetFHSetpointText.Text
                        AVC6_BACnetFHSetpointText = (ReadFactoryString(2))

                        .tbAVC6_BACnetFHSetpointDi1Enabled.Text = .tbAVC5_BACnetFHSetpointDi1Enabled.Text
                        AVC6_BACnetFHSetpointDi1Enabled = (ReadFactoryString(3))

                        .tbAVC6_BACnetFHSetpointDi2Enabled.Text = .tbAVC5_BACnetFHSetpointDi2Enabled.Text
                        AVC6_BACnetFHSetpointDi2Enabled = (ReadFactoryString(4))

                        .tbAVC6_BACnetFHSetpointDi1State.Text = .tbAVC5_BACnetFHSetpointDi1State.Text
                        AVC6_BACnetFHSetpointDi1State = (ReadFactoryString(5))

                        .tbAVC6_BACnetFHSetpointDi2State.Text = .tbAVC5_BACnetFHSetpointDi2State.Text
                        AVC6_BACnetFHSetpointDi2State = (ReadFactoryString(6))

#End Region

                    ElseIf ReadFactoryString(0).Contains("flSafeSet") Then
                        ' A single default setpoint, stored as factory text.
                        .tbAVC6_flSafeSet_bacNETDefaultStpt.Text = .tbAVC5_flSafeSet_bacNETDefaultStpt.Text
                        AVC6_flSafeSet_bacNETDefaultStpt = ReadFactoryString(1)

                    ElseIf ReadFactoryString(0).Contains("purgeCfg") Then
                        ' Four fields, each box taken from the user's matching box.
                        .tbAVC6_purgeCfgHowPurge.Text = .tbAVC5_purgeCfgHowPurge.Text
                        ' The four purge fields keep the factory text in the globals.
                        AVC6_purgeCfgHowPurge = ReadFactoryString(1)

                        .tbAVC6_purgeCfgPurgeAct.Text = .tbAVC5_purgeCfgPurgeAct.Text
                        AVC6_purgeCfgPurgeAct = ReadFactoryString(2)

                        .tbAVC6_purgeCfgPurgeCfm.Text = .tbAVC5_purgeCfgPurgeCfm.Text
                        AVC6_purgeCfgPurgeCfm = ReadFactoryString(3)

                        .tbAVC6_purgeCfgPurgeActive.Text = .tbAVC5_purgeCfgPurgeActive.Text
                        AVC6_purgeCfgPurgeActive = ReadFactoryString(4)

                    ElseIf ReadFactoryString(0).Contains("flshCnt") Then
                        ' The box takes the user's count, and the factory count goes through CInt.
                        .tbAVC6_FlashCount.Text = .tbAVC5_FlashCount.Text
                        ' Same CInt rounding and range rule as the user pass.
                        Factory_FlashCount = CInt(ReadFactoryString(1))

                    End If

                Catch ex As IndexOutOfRangeException
                End Try

            End With
        Next
        ' Runs only after the loop finishes. An exception from a conversion above leaves the sub
        ' before this line.
        FileClose(2)
#End Region

    End Sub


End Module
