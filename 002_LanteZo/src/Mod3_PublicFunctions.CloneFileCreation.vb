' Builds a clone configuration file. A template in the temp folder decides which settings are
' exported and in what order. createCloneFile asks for a destination, shows a progress form and
' calls AVC5QueryAllCalls. It then reads the template line by line and reduces each line to a key.
' For each recognised key it writes one line, built from the AVC5_ values and passed through
' Scramble, to the chosen file. Unrecognised keys go only to the console; afterwards a final
' flshWrite=1 entry is appended, both files are closed, the main form is re-enabled and the
' template is deleted.
Imports LanteZo.Mod1_AVCPublicVars

Partial Module Mod3_PublicFunctions


    ''' <summary>
    ''' Takes no input and returns nothing; its only results are the chosen file on disk, the
    ''' messages shown and the deleted template. Nothing is written unless the template exists and
    ''' the user confirms a file name.
    ''' </summary>
    Friend Sub createCloneFile()
        ' isCloning on the main form is set before either check below, so it is True even when the
        ' method then returns without writing anything; this method never sets it back.
        frmAVC_Main.isCloning = True

        ' The filter limits the dialog to the avc6c extension, and because AddExtension defaults
        ' to True, a bare typed name gets that extension added.
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "AVC6000 Clone Files(*.avc6c)|*.avc6c"
        ' LineInText holds the current template line and, after trimming, the key matched in the
        ' Select Case. CommaCount and StringLength are scratch counters used only for vavCfg
        ' lines.
        Dim LineInText As String
        Dim CommaCount As Integer
        Dim StringLength As Integer

        ' The template is a plain text file at a fixed name in the user's temp folder. It is only
        ' read here and is deleted at the end, so a second call finds no file and does nothing
        ' unless something recreates it.
        Dim CloneCfgPath As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfucloneparams.txt")
        ' A missing template means a silent return: no dialog, no message and no change to the
        ' forms.
        If My.Computer.FileSystem.FileExists(CloneCfgPath) Then
            ' And does not short-circuit, so both conditions are evaluated, with ShowDialog
            ' running first. A cancelled dialog skips everything, including the deletion of the
            ' template.
            If saveFileDialog1.ShowDialog() = DialogResult.OK _
                            And saveFileDialog1.FileName <> "" Then

                ' Disabling the main form blocks user input while the file is built. It is
                ' re-enabled after the Try block, which is reached on both the success path and
                ' the caught-failure path.
                frmAVC_Main.Enabled = False

                ' The progress form is shown modeless with a marquee bar, since the number of
                ' template lines is not known in advance. Show returns at once, so the writing
                ' continues in this method while the form is visible.
                frmSaveLoadConfigurationFile.lblDiskAction.Text = "Saving Clone Configuration"
                frmSaveLoadConfigurationFile.DiskProgressBar.Style = ProgressBarStyle.Marquee
                frmSaveLoadConfigurationFile.Show()

                'Query calls on commands that display to screen
                Call AVC5QueryAllCalls()

                ' AVC5QueryAllCalls runs before this block, so every AVC5_ value written below is
                ' read after it returns. An exception raised by that call is outside this Try and
                ' is not caught here.
                Try

                    ' File number 10 is the template, opened for reading. If the number is already
                    ' in use or the file cannot be opened, FileOpen raises an error that the Catch
                    ' below handles.
                    FileOpen(10, CloneCfgPath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                    ' File number 20 is the clone file. OpenMode.Output creates it or truncates an
                    ' existing file of that name, so a failed run leaves only the lines written
                    ' before the error.
                    FileOpen(20, saveFileDialog1.FileName, OpenMode.Output, OpenAccess.Default, OpenShare.Default)

                    ' EOF is checked before each read, so an empty template writes no settings and
                    ' goes straight to the flshWrite entry.
                    While Not EOF(10)
                        ' LineInput returns one line without its line terminator, and the same
                        ' variable is then cut down to a key in place.
                        LineInText = LineInput(10)

                        ' Lines without a comma are left whole and must match a Case exactly.
                        ' Lines with a comma are cut so the values after the key are dropped,
                        ' since only the key is used and the values themselves come from the AVC5_
                        ' variables.
                        If LineInText.Contains(",") Then
                            ' Any line containing vavCfg anywhere keeps its text up to the second
                            ' comma. Those keys carry a sub-key after the first comma, as in
                            ' vavCfg= 0,set, and cutting at the first comma would lose it.
                            If LineInText.Contains("vavCfg") Then
                                ' Both counters are reset for each vavCfg line so earlier lines
                                ' cannot affect the cut point.
                                CommaCount = 0
                                StringLength = 0
                                'Search for number of commas equal to 2
                                For Each ch As Char In LineInText
                                    ' Trace for vavCfg= 0,set,500,100,900: StringLength counts
                                    ' every character before the second comma. When that comma is
                                    ' reached, CommaCount becomes 2 and the loop exits before
                                    ' counting it, leaving StringLength at 13, the length of
                                    ' vavCfg= 0,set.
                                    If ch = "," Then
                                        CommaCount += 1
                                    End If
                                    ' This check comes after the comma is counted but before
                                    ' StringLength += 1, and that order is what keeps the second
                                    ' comma out of the result.
                                    If CommaCount = 2 Then
                                        Exit For
                                    End If
                                    StringLength += 1
                                Next ch
                                ' With only one comma the loop runs to the end and StringLength
                                ' equals the line length. The whole line is then kept and matches
                                ' a vavCfg Case only if it is exactly one of the keys.
                                LineInText = LineInText.Substring(0, StringLength)
                            Else
                                ' Everything from the first comma on is dropped, so
                                ' diCfg=0,5,10,1,Open becomes diCfg=0. A key such as cavSet=
                                ' therefore matches only when the template line is cavSet= alone
                                ' or starts with cavSet= followed directly by a comma; cavSet=1,2
                                ' would become cavSet=1 and fall to Case Else.
                                LineInText = LineInText.Substring(0, LineInText.IndexOf(","))
                            End If
                        End If

                        ' Each Case compares the whole key with a literal string, so spacing
                        ' matters: version= and the vavCfg keys include a space after the equals
                        ' sign, which the written lines leave out. Output follows the template's
                        ' order, one line per matching template line, so a key repeated in the
                        ' template is written again.
                        Select Case LineInText
                            Case "version= "
                                ' The version line carries only AVC5_TransmitterVersion. As on
                                ' every line below, the full text is built first, Scramble is
                                ' applied to the whole line, and PrintLine then adds the line
                                ' terminator.
                                PrintLine(20, Scramble("version=" & AVC5_TransmitterVersion))

                            Case "diCfg=0"
                                ' Values are joined with & and literal commas, so the order of the
                                ' fields here fixes each value's position in the written line.
                                ' With delays 5 and 10, enable 1 and message Open, the text before
                                ' Scramble would be diCfg=0,5,10,1,Open.
                                PrintLine(20, Scramble("diCfg=0," &
                                    AVC5_diCfg0ActiveInactiveDelay & "," &
                                    AVC5_diCfg0InactiveActiveDelay & "," &
                                    AVC5_diCfg0Enable & "," &
                                    AVC5_diCfg0LcdMessage))

                            Case "diCfg=1"
                                ' Same four-field layout as diCfg=0, reading the diCfg1 variables.
                                PrintLine(20, Scramble("diCfg=1," &
                                    AVC5_diCfg1ActiveInactiveDelay & "," &
                                    AVC5_diCfg1InactiveActiveDelay & "," &
                                    AVC5_diCfg1Enable & "," &
                                    AVC5_diCfg1LcdMessage))

                            Case "aiScale=1"
                                ' Seventeen values follow the key: full scale input and reference,
                                ' then two primary calibration points as x,y pairs, then the type
                                ' with four type parameters. After those come two secondary
                                ' calibration points, then the minimum and maximum input.
                                PrintLine(20, Scramble("aiScale=1," &
                                    AVC5_aiScale1_FullScaleInput & "," &
                                    AVC5_aiScale1_Vref & "," &
                                    AVC5_aiScale1_PrimaryCal1x & "," &
                                    AVC5_aiScale1_PrimaryCal1y & "," &
                                    AVC5_aiScale1_PrimaryCal2x & "," &
                                    AVC5_aiScale1_PrimaryCal2y & "," &
                                    AVC5_aiScale1_Type & "," &
                                    AVC5_aiScale1_TypeP1 & "," &
                                    AVC5_aiScale1_TypeP2 & "," &
                                    AVC5_aiScale1_TypeP3 & "," &
                                    AVC5_aiScale1_TypeP4 & "," &
                                    AVC5_aiScale1_SecondaryCal1x & "," &
                                    AVC5_aiScale1_SecondaryCal1y & "," &
                                    AVC5_aiScale1_SecondaryCal2x & "," &
                                    AVC5_aiScale1_SecondaryCal2y & "," &
                                    AVC5_aiScale1_MinInput & "," &
                                    AVC5_aiScale1_MaxInput))

                            Case "aiScale=2"
                                ' Same seventeen-field layout as aiScale=1, reading the aiScale2
                                ' variables; aiScale=3 and aiScale=4 below follow the same
                                ' pattern.
                                PrintLine(20, Scramble("aiScale=2," &
                                    AVC5_aiScale2_FullScaleInput & "," &
                                    AVC5_aiScale2_Vref & "," &
                                    AVC5_aiScale2_PrimaryCal1x & "," &
                                    AVC5_aiScale2_PrimaryCal1y & "," &
                                    AVC5_aiScale2_PrimaryCal2x & "," &
                                    AVC5_aiScale2_PrimaryCal2y & "," &
                                    AVC5_aiScale2_Type & "," &
                                    AVC5_aiScale2_TypeP1 & "," &
                                    AVC5_aiScale2_TypeP2 & "," &
                                    AVC5_aiScale2_TypeP3 & "," &
                                    AVC5_aiScale2_TypeP4 & "," &
                                    AVC5_aiScale2_SecondaryCal1x & "," &
                                    AVC5_aiScale2_SecondaryCal1y & "," &
                                    AVC5_aiScale2_SecondaryCal2x & "," &
                                    AVC5_aiScale2_SecondaryCal2y & "," &
                                    AVC5_aiScale2_MinInput & "," &
                                    AVC5_aiScale2_MaxInput))

                            Case "aiScale=3"
                                PrintLine(20, Scramble("aiScale=3," &
                                    AVC5_aiScale3_FullScaleInput & "," &
                                    AVC5_aiScale3_Vref & "," &
                                    AVC5_aiScale3_PrimaryCal1x & "," &
                                    AVC5_aiScale3_PrimaryCal1y & "," &
                                    AVC5_aiScale3_PrimaryCal2x & "," &
                                    AVC5_aiScale3_PrimaryCal2y & "," &
                                    AVC5_aiScale3_Type & "," &
                                    AVC5_aiScale3_TypeP1 & "," &
                                    AVC5_aiScale3_TypeP2 & "," &
                                    AVC5_aiScale3_TypeP3 & "," &
                                    AVC5_aiScale3_TypeP4 & "," &
                                    AVC5_aiScale3_SecondaryCal1x & "," &
                                    AVC5_aiScale3_SecondaryCal1y & "," &
                                    AVC5_aiScale3_SecondaryCal2x & "," &
                                    AVC5_aiScale3_SecondaryCal2y & "," &
                                    AVC5_aiScale3_MinInput & "," &
                                    AVC5_aiScale3_MaxInput))

                            Case "aiScale=4"
                                PrintLine(20, Scramble("aiScale=4," &
                                               AVC5_aiScale4_FullScaleInput & "," &
                                               AVC5_aiScale4_Vref & "," &
                                               AVC5_aiScale4_PrimaryCal1x & "," &
                                               AVC5_aiScale4_PrimaryCal1y & "," &
                                               AVC5_aiScale4_PrimaryCal2x & "," &
                                               AVC5_aiScale4_PrimaryCal2y & "," &
                                               AVC5_aiScale4_Type & "," &
                                               AVC5_aiScale4_TypeP1 & "," &
                                               AVC5_aiScale4_TypeP2 & "," &
                                               AVC5_aiScale4_TypeP3 & "," &
                                               AVC5_aiScale4_TypeP4 & "," &
                                               AVC5_aiScale4_SecondaryCal1x & "," &
                                               AVC5_aiScale4_SecondaryCal1y & "," &
                                               AVC5_aiScale4_SecondaryCal2x & "," &
                                               AVC5_aiScale4_SecondaryCal2y & "," &
                                               AVC5_aiScale4_MinInput & "," &
                                               AVC5_aiScale4_MaxInput))

                            Case "aoCfg=1"
                                ' Only the units field passes through changeToAOCfgDeviceUnits
                                ' before it is written, while mode and user setting are written as
                                ' held. The same holds for aoCfg=2 to 4.
                                PrintLine(20, Scramble("aoCfg=1," &
                                    changeToAOCfgDeviceUnits(AVC5_AoCfg1Units) & "," &
                                    AVC5_AoCfg1Mode & "," &
                                    AVC5_AoCfg1UserSetting))

                            Case "aoCfg=2"
                                PrintLine(20, Scramble("aoCfg=2," & changeToAOCfgDeviceUnits(AVC5_AoCfg2Units) & "," &
                                    AVC5_AoCfg2Mode & "," &
                                    AVC5_AoCfg2UserSetting))

                            Case "aoCfg=3"
                                PrintLine(20, Scramble("aoCfg=3," &
                                    changeToAOCfgDeviceUnits(AVC5_AoCfg3Units) & "," &
                                    AVC5_AoCfg3Mode & "," &
                                    AVC5_AoCfg3UserSetting))

                            Case "aoCfg=4"
                                PrintLine(20, Scramble("aoCfg=4," & changeToAOCfgDeviceUnits(AVC5_AoCfg4Units) & "," &
                                    AVC5_AoCfg4Mode & "," &
                                    AVC5_AoCfg4UserSetting))

                            Case "aoScale=1"
                                ' Seven values: full scale output, two calibration points as x,y
                                ' pairs, then minimum and maximum output. aoScale=2 to 4 use the
                                ' same layout with their own variables.
                                PrintLine(20, Scramble("aoScale=1," &
                                    AVC5_aoScale1FullScaleOutput & "," &
                                    AVC5_aoScale1Cal1x & "," &
                                    AVC5_aoScale1Cal1y & "," &
                                    AVC5_aoScale1Cal2x & "," &
                                    AVC5_aoScale1Cal2y & "," &
                                    AVC5_aoScale1MinOutput & "," &
                                    AVC5_aoScale1Maxoutput))

                            Case "aoScale=2"
                                PrintLine(20, Scramble("aoScale=2," &
                                    AVC5_aoScale2FullScaleOutput & "," &
                                    AVC5_aoScale2Cal1x & "," &
                                    AVC5_aoScale2Cal1y & "," &
                                    AVC5_aoScale2Cal2x & "," &
                                    AVC5_aoScale2Cal2y & "," &
                                    AVC5_aoScale2MinOutput & "," &
                                    AVC5_aoScale2Maxoutput))

                            Case "aoScale=3"
                                PrintLine(20, Scramble("aoScale=3," &
                                    AVC5_aoScale3FullScaleOutput & "," &
                                    AVC5_aoScale3Cal1x & "," &
                                    AVC5_aoScale3Cal1y & "," &
                                    AVC5_aoScale3Cal2x & "," &
                                    AVC5_aoScale3Cal2y & "," &
                                    AVC5_aoScale3MinOutput & "," &
                                    AVC5_aoScale3Maxoutput))

                            Case "aoScale=4"
                                PrintLine(20, Scramble("aoScale=4," &
                                    AVC5_aoScale4FullScaleOutput & "," &
                                    AVC5_aoScale4Cal1x & "," &
                                    AVC5_aoScale4Cal1y & "," &
                                    AVC5_aoScale4Cal2x & "," &
                                    AVC5_aoScale4Cal2y & "," &
                                    AVC5_aoScale4MinOutput & "," &
                                    AVC5_aoScale4Maxoutput))

                            Case "cavSet="
                                ' Four set values on one line, taken from AVC5_cavSet1 to
                                ' AVC5_cavSet4. The key itself carries no index, unlike the
                                ' cavSetName lines.
                                PrintLine(20, Scramble("cavSet=" &
                                             AVC5_cavSet1 & "," &
                                             AVC5_cavSet2 & "," &
                                             AVC5_cavSet3 & "," &
                                             AVC5_cavSet4))

                            Case "cavSetName=0"
                                ' Template index 0 maps to AVC5_cavSetName1, so each written index
                                ' is one less than the variable suffix; for example, cavSetName=3
                                ' writes AVC5_cavSetName4.
                                PrintLine(20, Scramble("cavSetName=0," & AVC5_cavSetName1))

                            Case "cavSetName=1"
                                PrintLine(20, Scramble("cavSetName=1," & AVC5_cavSetName2))

                            Case "cavSetName=2"
                                PrintLine(20, Scramble("cavSetName=2," & AVC5_cavSetName3))

                            Case "cavSetName=3"
                                PrintLine(20, Scramble("cavSetName=3," & AVC5_cavSetName4))

                            Case "cfmBiasSet="
                                ' A single value follows the key with no separating comma, because
                                ' the key itself ends with the equals sign.
                                PrintLine(20, Scramble("cfmBiasSet=" & AVC5_cfmBiasSetValue))

                            Case "vavCfg= 0,set"
                                ' The written key drops the space from the template key: template
                                ' vavCfg= 0,set produces vavCfg=0,set, followed by setpoint,
                                ' minimum volume and maximum volume. Unlike cavSetName, the index
                                ' in the key matches the variable suffix, vavCfg0.
                                PrintLine(20, Scramble("vavCfg=0,set," &
                                    AVC5_vavCfg0Setpoint & "," &
                                    AVC5_vavCfg0CfmMinVol & "," &
                                    AVC5_vavCfg0CfmMaxVol))

                            Case "vavCfg= 0,cfmalrm"
                                ' Five values: in delay, out delay, lower limit, upper limit, then
                                ' the enable flag. The cfmdev, fvalrm and fvdev lines below use
                                ' this same order.
                                PrintLine(20, Scramble("vavCfg=0,cfmalrm," &
                                    AVC5_vavCfg0CfmAlarmInDelay & "," &
                                    AVC5_vavCfg0CfmAlarmOutDelay & "," &
                                    AVC5_vavCfg0CfmAlarmLowerLimit & "," &
                                    AVC5_vavCfg0CfmAlarmUpperLimit & "," &
                                    AVC5_vavCfg0CfmAlarmEnable))

                            Case "vavCfg= 0,cfmdev"
                                PrintLine(20, Scramble("vavCfg=0,cfmdev," &
                                    AVC5_vavCfg0CfmDevAlarmInDelay & "," &
                                    AVC5_vavCfg0CfmDevAlarmOutDelay & "," &
                                    AVC5_vavCfg0CfmDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg0CfmDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg0CfmDevAlarmEnable))

                            Case "vavCfg= 0,fvalrm"
                                PrintLine(20, Scramble("vavCfg=0,fvalrm," &
                                    AVC5_vavCfg0FvAlarmInDelay & "," &
                                    AVC5_vavCfg0FvAlarmOutDelay & "," &
                                    AVC5_vavCfg0FvAlarmLowerLimit & "," &
                                    AVC5_vavCfg0FvAlarmUpperLimit & "," &
                                    AVC5_vavCfg0FvAlarmEnable))

                            Case "vavCfg= 0,fvdev"
                                PrintLine(20, Scramble("vavCfg=0,fvdev," &
                                    AVC5_vavCfg0FvDevAlarmInDelay & "," &
                                    AVC5_vavCfg0FvDevAlarmOutDelay & "," &
                                    AVC5_vavCfg0FvDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg0FvDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg0FvDevAlarmEnable))

                            Case "vavCfg= 0,sashalrm"
                                ' The sash alarm line carries a sixth value, the relay inverted
                                ' flag, after the enable flag.
                                PrintLine(20, Scramble("vavCfg=0,sashalrm," &
                                    AVC5_vavCfg0SashPositionAlarmIndelay & "," &
                                    AVC5_vavCfg0SashPositionAlarmOutDelay & "," &
                                    AVC5_vavCfg0SashPositionAlarmLowerLimit & "," &
                                    AVC5_vavCfg0SashPositionAlarmUpperLimit & "," &
                                    AVC5_vavCfg0SashPositinAlarmEnable & "," &
                                    AVC5_vavCfg0RelayInverted))

                            Case "vavCfg= 1,set"
                                ' vavCfg 1 to 3 repeat the six sub-keys of vavCfg 0 with the same
                                ' layout and order, each reading its own numbered variables.
                                PrintLine(20, Scramble("vavCfg=1,set," &
                                    AVC5_vavCfg1Setpoint & "," &
                                    AVC5_vavCfg1CfmMinVol & "," &
                                    AVC5_vavCfg1CfmMaxVol))

                            Case "vavCfg= 1,cfmalrm"
                                PrintLine(20, Scramble("vavCfg=1,cfmalrm," &
                                    AVC5_vavCfg1CfmAlarmInDelay & "," &
                                    AVC5_vavCfg1CfmAlarmOutDelay & "," &
                                    AVC5_vavCfg1CfmAlarmLowerLimit & "," &
                                    AVC5_vavCfg1CfmAlarmUpperLimit & "," &
                                    AVC5_vavCfg1CfmAlarmEnable))

                            Case "vavCfg= 1,cfmdev"
                                PrintLine(20, Scramble("vavCfg=1,cfmdev," &
                                    AVC5_vavCfg1CfmDevAlarmInDelay & "," &
                                    AVC5_vavCfg1CfmDevAlarmOutDelay & "," &
                                    AVC5_vavCfg1CfmDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg1CfmDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg1CfmDevAlarmEnable))

                            Case "vavCfg= 1,fvalrm"
                                PrintLine(20, Scramble("vavCfg=1,fvalrm," &
                                    AVC5_vavCfg1FvAlarmInDelay & "," &
                                    AVC5_vavCfg1FvAlarmOutDelay & "," &
                                    AVC5_vavCfg1FvAlarmLowerLimit & "," &
                                    AVC5_vavCfg1FvAlarmUpperLimit & "," &
                                    AVC5_vavCfg1FvAlarmEnable))

                            Case "vavCfg= 1,fvdev"
                                PrintLine(20, Scramble("vavCfg=1,fvdev," &
                                    AVC5_vavCfg1FvDevAlarmInDelay & "," &
                                    AVC5_vavCfg1FvDevAlarmOutDelay & "," &
                                    AVC5_vavCfg1FvDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg1FvDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg1FvDevAlarmEnable))

                            Case "vavCfg= 1,sashalrm"
                                PrintLine(20, Scramble("vavCfg=1,sashalrm," &
                                    AVC5_vavCfg1SashPositionAlarmIndelay & "," &
                                    AVC5_vavCfg1SashPositionAlarmOutDelay & "," &
                                    AVC5_vavCfg1SashPositionAlarmLowerLimit & "," &
                                    AVC5_vavCfg1SashPositionAlarmUpperLimit & "," &
                                    AVC5_vavCfg1SashPositinAlarmEnable & "," &
                                    AVC5_vavCfg1RelayInverted))

                            Case "vavCfg= 2,set"
                                PrintLine(20, Scramble("vavCfg=2,set," &
                                    AVC5_vavCfg2Setpoint & "," &
                                    AVC5_vavCfg2CfmMinVol & "," &
                                    AVC5_vavCfg2CfmMaxVol))

                            Case "vavCfg= 2,cfmalrm"
                                PrintLine(20, Scramble("vavCfg=2,cfmalrm," &
                                    AVC5_vavCfg2CfmAlarmInDelay & "," &
                                    AVC5_vavCfg2CfmAlarmOutDelay & "," &
                                    AVC5_vavCfg2CfmAlarmLowerLimit & "," &
                                    AVC5_vavCfg2CfmAlarmUpperLimit & "," &
                                    AVC5_vavCfg2CfmAlarmEnable))

                            Case "vavCfg= 2,cfmdev"
                                PrintLine(20, Scramble("vavCfg=2,cfmdev," &
                                    AVC5_vavCfg2CfmDevAlarmInDelay & "," &
                                    AVC5_vavCfg2CfmDevAlarmOutDelay & "," &
                                    AVC5_vavCfg2CfmDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg2CfmDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg2CfmDevAlarmEnable))

                            Case "vavCfg= 2,fvalrm"
                                PrintLine(20, Scramble("vavCfg=2,fvalrm," &
                                    AVC5_vavCfg2FvAlarmInDelay & "," &
                                    AVC5_vavCfg2FvAlarmOutDelay & "," &
                                    AVC5_vavCfg2FvAlarmLowerLimit & "," &
                                    AVC5_vavCfg2FvAlarmUpperLimit & "," &
                                    AVC5_vavCfg2FvAlarmEnable))

                            Case "vavCfg= 2,fvdev"
                                PrintLine(20, Scramble("vavCfg=2,fvdev," &
                                    AVC5_vavCfg2FvDevAlarmInDelay & "," &
                                    AVC5_vavCfg2FvDevAlarmOutDelay & "," &
                                    AVC5_vavCfg2FvDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg2FvDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg2FvDevAlarmEnable))

                            Case "vavCfg= 2,sashalrm"
                                PrintLine(20, Scramble("vavCfg=2,sashalrm," &
                                    AVC5_vavCfg2SashPositionAlarmIndelay & "," &
                                    AVC5_vavCfg2SashPositionAlarmOutDelay & "," &
                                    AVC5_vavCfg2SashPositionAlarmLowerLimit & "," &
                                    AVC5_vavCfg2SashPositionAlarmUpperLimit & "," &
                                    AVC5_vavCfg2SashPositinAlarmEnable & "," &
                                    AVC5_vavCfg2RelayInverted))

                            Case "vavCfg= 3,set"
                                PrintLine(20, Scramble("vavCfg=3,set," &
                                    AVC5_vavCfg3Setpoint & "," &
                                    AVC5_vavCfg3CfmMinVol & "," &
                                    AVC5_vavCfg3CfmMaxVol))

                            Case "vavCfg= 3,cfmalrm"
                                PrintLine(20, Scramble("vavCfg=3,cfmalrm," &
                                    AVC5_vavCfg3CfmAlarmInDelay & "," &
                                    AVC5_vavCfg3CfmAlarmOutDelay & "," &
                                    AVC5_vavCfg3CfmAlarmLowerLimit & "," &
                                    AVC5_vavCfg3CfmAlarmUpperLimit & "," &
                                    AVC5_vavCfg3CfmAlarmEnable))

                            Case "vavCfg= 3,cfmdev"
                                PrintLine(20, Scramble("vavCfg=3,cfmdev," &
                                    AVC5_vavCfg3CfmDevAlarmInDelay & "," &
                                    AVC5_vavCfg3CfmDevAlarmOutDelay & "," &
                                    AVC5_vavCfg3CfmDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg3CfmDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg3CfmDevAlarmEnable))

                            Case "vavCfg= 3,fvalrm"
                                PrintLine(20, Scramble("vavCfg=3,fvalrm," &
                                    AVC5_vavCfg3FvAlarmInDelay & "," &
                                    AVC5_vavCfg3FvAlarmOutDelay & "," &
                                    AVC5_vavCfg3FvAlarmLowerLimit & "," &
                                    AVC5_vavCfg3FvAlarmUpperLimit & "," &
                                    AVC5_vavCfg3FvAlarmEnable))

                            Case "vavCfg= 3,fvdev"
                                PrintLine(20, Scramble("vavCfg=3,fvdev," &
                                    AVC5_vavCfg3FvDevAlarmInDelay & "," &
                                    AVC5_vavCfg3FvDevAlarmOutDelay & "," &
                                    AVC5_vavCfg3FvDevAlarmLowerLimit & "," &
                                    AVC5_vavCfg3FvDevAlarmUpperLimit & "," &
                                    AVC5_vavCfg3FvDevAlarmEnable))

                            Case "vavCfg= 3,sashalrm"
                                PrintLine(20, Scramble("vavCfg=3,sashalrm," &
                                    AVC5_vavCfg3SashPositionAlarmIndelay & "," &
                                    AVC5_vavCfg3SashPositionAlarmOutDelay & "," &
                                    AVC5_vavCfg3SashPositionAlarmLowerLimit & "," &
                                    AVC5_vavCfg3SashPositionAlarmUpperLimit & "," &
                                    AVC5_vavCfg3SashPositinAlarmEnable & "," &
                                    AVC5_vavCfg3RelayInverted))

                            Case "flSafeSet="
                                ' flSafeSet is written with a single value, the BACnet default
                                ' setpoint, placed directly after the equals sign.
                                PrintLine(20, Scramble("flSafeSet=" & AVC5_flSafeSet_bacNETDefaultStpt))

                            Case "BACnetFHSetpoint="
                                ' Six values: setpoint value and text, then the enable flags for
                                ' the two digital inputs, then their state flags.
                                PrintLine(20, Scramble("BACnetFHSetpoint=" &
                                    AVC5_BACnetFHSetpointValue & "," &
                                    AVC5_BACnetFHSetpointText & "," &
                                    AVC5_BACnetFHSetpointDi1Enabled & "," &
                                    AVC5_BACnetFHSetpointDi2Enabled & "," &
                                    AVC5_BACnetFHSetpointDi1State & "," &
                                    AVC5_BACnetFHSetpointDi2State))

                            Case "flUnits="
                                ' Five values: BACnet volume and velocity units, display volume
                                ' and velocity units, then the display mode.
                                PrintLine(20, Scramble("flUnits=" &
                                    AVC5_BacNetVolUnits & "," &
                                    AVC5_BacNetVelUnits & "," &
                                    AVC5_DisplayVolUnits & "," &
                                    AVC5_DisplayVelUnits & "," &
                                    AVC5_FhDisplayMode))

                            Case "devAlrm="
                                ' The order here differs from the vavCfg alarms: the out delay
                                ' comes before the in delay. Polarity, enabled and status follow
                                ' the two thresholds.
                                PrintLine(20, Scramble("devAlrm=" &
                                    AVC5_devAlrmOutDelay & "," &
                                    AVC5_devAlrmIndelay & "," &
                                    AVC5_devAlrmLowerthreshold & "," &
                                    AVC5_devAlrmUpperThreshold & "," &
                                    AVC5_devAlrmPolarity & "," &
                                    AVC5_devAlrmEnabled & "," &
                                    AVC5_devAlrmStatus))

                            Case "filtc="
                                ' Seven filter values: displayed and analog output pairs for
                                ' volume, face velocity and open area, then a second displayed
                                ' face velocity filter.
                                PrintLine(20, Scramble("filtc=" &
                                    AVC5_DisplayedCfmFilter & "," &
                                    AVC5_AoCfmFilter & "," &
                                    AVC5_DisplayedFvFilter & "," &
                                    AVC5_AOFvFilter & "," &
                                    AVC5_DisplayedFaceOpenAreaFilter & "," &
                                    AVC5_AoFaceOpenAreaFilter & "," &
                                    AVC5_DisplayedFvSecondFilter))

                            Case "actLimit="
                                ' Four values: low and high limits, the deviation fault percent,
                                ' then the fault in delay.
                                PrintLine(20, Scramble("actLimit=" &
                                    AVC5_actLimit_lo & "," &
                                    AVC5_actLimit_hi & "," &
                                    AVC5_actLimit_ActuatorDeviationFaultPercent & "," &
                                    AVC5_actLimit_ActuatorFaultInDelay))

                            Case "sashDef="
                                ' Fourteen values: six dimensions in feet, then sash mode, open
                                ' area adjust and sensor fault enable. Next come four raw open
                                ' readings, vertical max and min followed by horizontal max and
                                ' min, and finally the vertical sash sensors value.
                                PrintLine(20, Scramble("sashDef=" &
                                    AVC5_sashDefMaxVertWidthFt & "," &
                                    AVC5_sashDefMaxVertHeightFt & "," &
                                    AVC5_sashDefAirFoilSlotHeightFt & "," &
                                    AVC5_sashDefBypassSlotHeightFt & "," &
                                    AVC5_sashDefMaxHorzWidthFt & "," &
                                    AVC5_sashDefMaxHorzHeightFt & "," &
                                    AVC5_sashDefSashMode & "," &
                                    AVC5_sashDefFvOpenAreaAdjust & "," &
                                    AVC5_sashDefSashSensorFaultEnable & "," &
                                    AVC5_sashDefMaxVertOpenRaw & "," &
                                    AVC5_sashDefMinVertOpenRaw & "," &
                                    AVC5_sashDefMaxHorzOpenRaw & "," &
                                    AVC5_sashDefMinHorzOpenRaw & "," &
                                    AVC5_sashDefVertSashSensors))

                            Case "purgeCfg="
                                ' Four purge values, written in the order how, action, volume and
                                ' active.
                                PrintLine(20, Scramble("purgeCfg=" &
                                    AVC5_purgeCfgHowPurge & "," &
                                    AVC5_purgeCfgPurgeAct & "," &
                                    AVC5_purgeCfgPurgeCfm & "," &
                                    AVC5_purgeCfgPurgeActive))

                            Case "doSet="
                                ' Six values, from AVC5_doSetValue through the sash closed LED
                                ' colour, in the order listed.
                                PrintLine(20, Scramble("doSet=" &
                                                           AVC5_doSetValue & "," &
                                                           AVC5_doSetMinVolHighFvDevPercent & "," &
                                                           AVC5_doSetMinVolHighFvTimeout & "," &
                                                           AVC5_doSetReBeepIntervalMins & "," &
                                                           AVC5_doSetReBeepExpMins & "," &
                                                           AVC5_doSetSashClosedLedColor))

                            Case Else
                                ' An unmatched key, including a blank line or a key that differs
                                ' only by spacing, is not written to the clone file. It is only
                                ' echoed to the console, so the clone file silently leaves that
                                ' setting out.
                                Console.WriteLine(LineInText)

                        End Select

                    End While

                    'Insert configuration file flash write
                    Print(20, Scramble("flshWrite=1"))
                    ' Reached only after every template line has been processed. The flshWrite=1
                    ' entry just before this is written with Print rather than PrintLine, so it
                    ' ends the file without a line terminator. This message appears while the
                    ' progress form is still open; that form is closed below.
                    openMessageForm("Clone file generated successfully!", Nothing, "")

                Catch ex As Exception
                    ' The progress form is closed here so it does not stay on screen after a
                    ' failure. Outside debug mode only a short failure message is shown. The output
                    ' file keeps whatever lines were written before the exception.
                    frmSaveLoadConfigurationFile.Close()
                    ' In debug mode the exception message and the stack trace appear as two
                    ' separate message boxes, one after the other.
                    If DebugModeFlag Then
                        MsgBox(ex.Message)
                        MsgBox(ex.StackTrace)
                    Else
                        ' The critical option marks this as a failure message; the exception text
                        ' is appended to the fixed prefix.
                        openMessageForm("Clone file could not be generated: " & ex.Message, PublicMessageOptions.CRITICAL, "")
                    End If
                End Try

                ' After a failure the Catch has already closed the progress form, so this check
                ' closes it only on the success path and avoids closing it twice.
                If Application.OpenForms.OfType(Of Form).Contains(frmSaveLoadConfigurationFile) Then
                    frmSaveLoadConfigurationFile.Close()
                End If

                ' Both file numbers are closed after the Try on every path that reaches here. This
                ' releases the clone file and frees numbers 10 and 20 for the next call.
                FileClose(10)
                FileClose(20)

                ' The main form is re-enabled only after both files have been closed.
                frmAVC_Main.Enabled = True
                ' The template is deleted whether generation succeeded or failed, so any retry
                ' needs a fresh template. The existence check skips the delete when the file is
                ' already gone.
                If My.Computer.FileSystem.FileExists(CloneCfgPath) Then
                    System.IO.File.Delete(CloneCfgPath)
                End If

            End If
        End If
    End Sub
End Module
