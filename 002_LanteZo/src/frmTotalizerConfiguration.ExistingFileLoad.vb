Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the form from the network file. The first line holds the totalizer id. Each following
    ''' line describes one device slot, 1 to 20 in file order, as comma-separated fields: field 0 is
    ''' "True" or "False", field 2 is the default value, field 3 the serial number and field 4 the
    ''' tag. Field 1 is not read here. A missing file returns early with ValidFileName False, and
    ''' only the file name on the form changes.
    ''' </summary>
    Sub LoadExsitingAccuNetNetworkConfigurationFile()
        ' Tracks whether file number 1 was opened in this call. It turns True only after FileOpen
        ' returns and is never set back, so it stays True even after the normal paths have closed
        ' the file. The Catch block uses it to skip the close when the open itself never happened.
        Dim AccuNetFileOpened As Boolean = False
        Try
            'read in accunet network configuration file 
            TotalNumberOfAccunetDevices = 0
            ' The name is shown before the existence check, so it appears even when the file is
            ' missing.
            lblAccuNetConfigFileName.Text = AccuNetNetworkFileName
            txtAccuNetConfigFileName.Text = AccuNetNetworkFileName
            ' File.Exists gives False rather than an error for a missing file, an empty path or
            ' one the process cannot reach. In each case the method returns before the prompt
            ' below.
            If (System.IO.File.Exists(AccuNetNetworkFileName) = True) Then
                ' Set before the open is tried. If FileOpen then throws, for example because the
                ' file is already held open with a lock, control goes to the Catch block with
                ' ValidFileName left True and AccuNetFileOpened still False.
                ValidFileName = True
                ' File number 1 is fixed, so each early return below closes it before leaving.
                ' FileOpen fails if that number is already open elsewhere in this program.
                ' LockReadWrite stops any other open of the file, from this or another process,
                ' from reading or writing it while it is open here.
                FileOpen(1, AccuNetNetworkFileName, OpenMode.Input, OpenAccess.Read, OpenShare.LockReadWrite)
                AccuNetFileOpened = True
            Else
                ' By this point TotalNumberOfAccunetDevices is already 0. Returning here also
                ' skips the device-count prompt, so a missing file never asks the user for a
                ' count.
                ValidFileName = False
                Exit Sub
            End If


            ' All twenty markers are hidden first, so a reload never leaves an earlier totalizer's
            ' panel showing beside the new one.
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


            ' LineInput reads the whole first line. Only ids 1 to 20 show a marker. Any other
            ' value, such as 0, leaves all panels hidden, and 0 is treated further down as no
            ' totalizer chosen yet.
            AccuNetTotalizerId = LineInput(1)
            ' LineInput raises an end-of-file error when the file is completely empty. An empty
            ' file therefore goes to the Catch block, which closes it, and neither the totalizer
            ' marker nor the device-count prompt is reached.
            Select Case AccuNetTotalizerId
                ' Each case shows one panel only, and all twenty were hidden just above, so at
                ' most one totalizer marker is visible when this Select ends. For example, a first
                ' line of 7 shows panel 7 and leaves the other nineteen hidden.
                Case 1
                    pnlTotalizerId1.Visible = True
                Case 2
                    pnlTotalizerId2.Visible = True
                Case 3
                    pnlTotalizerId3.Visible = True
                Case 4
                    pnlTotalizerId4.Visible = True
                Case 5
                    pnlTotalizerId5.Visible = True
                Case 6
                    pnlTotalizerId6.Visible = True
                Case 7
                    pnlTotalizerId7.Visible = True
                Case 8
                    pnlTotalizerId8.Visible = True
                Case 9
                    pnlTotalizerId9.Visible = True
                Case 10
                    pnlTotalizerId10.Visible = True
                Case 11
                    pnlTotalizerId11.Visible = True
                Case 12
                    pnlTotalizerId12.Visible = True
                Case 13
                    pnlTotalizerId13.Visible = True
                Case 14
                    pnlTotalizerId14.Visible = True
                Case 15
                    pnlTotalizerId15.Visible = True
                Case 16
                    pnlTotalizerId16.Visible = True
                Case 17
                    pnlTotalizerId17.Visible = True
                Case 18
                    pnlTotalizerId18.Visible = True
                Case 19
                    pnlTotalizerId19.Visible = True
                Case 20
                    pnlTotalizerId20.Visible = True
            End Select

            ' If the file holds only the totalizer line, it is closed here and the device lines
            ' are skipped, so the count below stays at 0.
            If EOF(1) Then
                ' The close is needed here because the jump below passes over every later
                ' FileClose inside the nested slot blocks.
                FileClose(1)
                ' The jump skips all twenty slot blocks, so no config button, text box or serial
                ' number list is changed and checkESN is not called. The count is still 0, so the
                ' user is then asked for the number of devices.
                GoTo PromptForDeviceCount
            End If
            ' This read runs only after EOF returned False, so LineInput cannot hit the end of the
            ' file here. The first device line always fills slot 1, because nothing in the line
            ' says which slot it belongs to.
            AccuNetNetworkDeviceInfo = LineInput(1)
            ' InStr returns 0 when there is no comma, and Nothing compares equal to 0 for a
            ' number, so this rejects any line without a comma, including an empty one. For
            ' example, InStr("True,a", ",") is 5, so that line passes. A line with a comma but
            ' fewer than five fields also passes, and reading columns(4) then throws into the
            ' Catch.
            If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                ' A rejected line ends the load. Slots read before it stay filled, the count stays
                ' at the number of lines read, and neither checkESN nor the layout block below
                ' runs.
                Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                ' Without this close, file number 1 would stay open after the method returns, and
                ' the next load would fail at FileOpen and land in the Catch block. The message
                ' only says "Error" and does not name the rejected line.
                FileClose(1)
                Exit Sub
            End If

            ' t1, t2, t3, t4, t5
            columns = AccuNetNetworkDeviceInfo.Split(",")
            ' Field 0 becomes a Boolean here through implicit conversion, so only "True" or
            ' "False" in any letter case is accepted. Any other text throws and lands in the
            ' Catch. "False" hides this slot's config button and counts the device as configured.
            btnAccunetId1Config.Visible = Me.columns(0)
            ' A line whose field 0 is "True" leaves the config button visible and adds nothing
            ' here. That device still counts toward TotalNumberOfAccunetDevices but not toward
            ' AccunetDevicesConfigured, and that gap later keeps the totalizer button hidden.
            If (Me.columns(0) = "False") Then
                ' One configured device is enough to set the lock, and the lock later makes all
                ' twenty default value fields read-only, not only this slot's.
                Me.LockAccuNetNetworkFile = True
                ' This method only ever adds to AccunetDevicesConfigured and never sets it back to
                ' zero, unlike TotalNumberOfAccunetDevices. Its final value is therefore its value
                ' on entry plus the number of "False" lines read in this call.
                Me.AccunetDevicesConfigured += 1
            End If

            ' Values are shown exactly as split, with no trimming, so a space after a comma stays
            ' in the text box.
            txtAccunetDefaultValue1.Text = Me.columns(2)
            ' Field 3 reaches AccuNetESNList only through this text box. The AddRange calls read
            ' the Text properties, not the split array, so whatever is assigned to the box here is
            ' exactly what the list receives.
            txtAccunetDevice1Esn.Text = Me.columns(3)
            ' Field 4 is the last field read, so this is where a short line fails. A four-field
            ' line such as "True,a,b,c" has already set slot 1's button, default value and serial
            ' number when the Catch block runs, and the device count has not yet been raised for
            ' it.
            txtAccunetDevice1Tag.Text = Me.columns(4)

            ' VB names ignore case, so this is the same counter zeroed at the top. It ends as the
            ' number of device lines read and is compared with AccunetDevicesConfigured below.
            TotalNumberOFAccunetDevices += 1


            ' The file ends right after this slot, so the serial numbers gathered so far go to
            ' checkESN. The list is built from the text boxes, so it holds field 3 of each line
            ' read. AddRange appends, and nothing in this method clears AccuNetESNList first.
            If EOF(1) Then
                FileClose(1)
                ' One device line gives a one-entry array here. For a file made of a totalizer
                ' line and one device line, the count is 1, and the layout block below then
                ' handles a single device.
                AccuNetESNList.AddRange(New String() {txtAccunetDevice1Esn.Text})
                ' On every path checkESN runs after FileClose, so it never sees file number 1
                ' still open. It is reached only when every device line that was read was
                ' accepted, because a rejected line returns before any call.
                checkESN()
            Else
                ' Every nested level repeats the same read, check, fill and count steps for the
                ' next slot, down to slot 20. A change to the line format or to what a slot does
                ' must be made in all twenty copies. That includes the growing serial number lists
                ' passed to AddRange.
                AccuNetNetworkDeviceInfo = LineInput(1)
                ' From slot 2 on, a rejected line leaves the earlier slots filled and counted. For
                ' example, a bad third line ends the load with the count at 2, nothing added to
                ' AccuNetESNList, and the lock and configured count as the first two lines left
                ' them.
                If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                    Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    Exit Sub
                End If

                Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                ' Field 0 is converted again for each slot, and only the button of the slot being
                ' read is set. Buttons of slots after the last device line keep the visibility an
                ' earlier load or the designer gave them.
                btnAccunetId2Config.Visible = Me.columns(0)
                If (Me.columns(0) = "False") Then
                    Me.LockAccuNetNetworkFile = True
                    Me.AccunetDevicesConfigured += 1
                End If
                txtAccunetDefaultValue2.Text = Me.columns(2)

                txtAccunetDevice2Esn.Text = Me.columns(3)
                txtAccunetDevice2Tag.Text = Me.columns(4)

                ' After this step the count is 2, the same as the number of the slot just filled.
                ' Because count and slot number move together, the layout block can compare the
                ' count with AccunetDevicesConfigured and with the twenty slots on the form.
                TotalNumberOfAccunetDevices += 1

                ' EOF is checked after every slot, so a file that ends right after any device line
                ' closes cleanly at that level. The depth of nesting reached equals the number of
                ' device lines read.
                If EOF(1) Then
                    FileClose(1)
                    ' Each level builds its array from slot 1 up to its own slot, so the list gets
                    ' exactly as many serial numbers as device lines were read. Here two lines
                    ' give two entries, in file order.
                    AccuNetESNList.AddRange(New String() {txtAccunetDevice1Esn.Text, txtAccunetDevice2Esn.Text})
                    ' checkESN runs before the layout block. Any exception it raises therefore
                    ' reaches the Catch block with the lock, the totalizer button and the form
                    ' size not yet updated.
                    checkESN()
                Else
                    AccuNetNetworkDeviceInfo = LineInput(1)
                    If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                        Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                        FileClose(1)
                        Exit Sub
                    End If

                    ' Split does no quoting, so a comma inside a tag or default value starts a new
                    ' field. A line such as "True,x,5,123,Tag,A" fills the tag box with "Tag" and
                    ' drops "A", since fields past index 4 are never read.
                    Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                    btnAccunetId3Config.Visible = Me.columns(0)
                    If (Me.columns(0) = "False") Then
                        Me.LockAccuNetNetworkFile = True
                        Me.AccunetDevicesConfigured += 1
                    End If
                    txtAccunetDefaultValue3.Text = Me.columns(2)

                    txtAccunetDevice3Esn.Text = Me.columns(3)
                    txtAccunetDevice3Tag.Text = Me.columns(4)

                    TotalNumberOfAccunetDevices += 1

                    If EOF(1) Then
                        FileClose(1)
                        AccuNetESNList.AddRange(New String() {txtAccunetDevice1Esn.Text, txtAccunetDevice2Esn.Text, txtAccunetDevice3Esn.Text})
                        checkESN()
                    Else

                        AccuNetNetworkDeviceInfo = LineInput(1)
                        If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                            Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                            FileClose(1)
                            Exit Sub
                        End If

                        Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                        ' In this slot, and again in slots 17 and 18, the count check runs before
                        ' the button is set. Both steps read the same field and neither depends on
                        ' the other, so the final state is the same as in the other slots.
                        If (Me.columns(0) = "False") Then
                            Me.LockAccuNetNetworkFile = True
                            Me.AccunetDevicesConfigured += 1
                        End If
                        btnAccunetId4Config.Visible = Me.columns(0)
                        txtAccunetDefaultValue4.Text = Me.columns(2)

                        txtAccunetDevice4Esn.Text = Me.columns(3)
                        txtAccunetDevice4Tag.Text = Me.columns(4)

                        TotalNumberOfAccunetDevices += 1

                        If EOF(1) Then
                            FileClose(1)
                            AccuNetESNList.AddRange(New String() {txtAccunetDevice1Esn.Text, txtAccunetDevice2Esn.Text, txtAccunetDevice3Esn.Text, txtAccunetDevice4Esn.Text})
                            checkESN()
                        Else
                            AccuNetNetworkDeviceInfo = LineInput(1)
                            ' A line such as "False,,,," passes this check and splits into five
                            ' fields. The slot is then counted as configured, with an empty
                            ' default value, serial number and tag.
                            If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                FileClose(1)
                                Exit Sub
                            End If

                            Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                            btnAccunetId5Config.Visible = Me.columns(0)
                            If (Me.columns(0) = "False") Then
                                Me.LockAccuNetNetworkFile = True
                                Me.AccunetDevicesConfigured += 1
                            End If
                            ' The default value is copied as text and is not checked as a number,
                            ' so "abc" in field 2 appears in the box unchanged.
                            txtAccunetDefaultValue5.Text = Me.columns(2)

                            txtAccunetDevice5Esn.Text = Me.columns(3)
                            txtAccunetDevice5Tag.Text = Me.columns(4)

                            TotalNumberOfAccunetDevices += 1

                            If EOF(1) Then
                                FileClose(1)
                                AccuNetESNList.AddRange(New String() _
                                {txtAccunetDevice1Esn.Text,
                                 txtAccunetDevice2Esn.Text,
                                 txtAccunetDevice3Esn.Text,
                                 txtAccunetDevice4Esn.Text,
                                 txtAccunetDevice5Esn.Text})

                                checkESN()
                            Else
                                AccuNetNetworkDeviceInfo = LineInput(1)
                                If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                    Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                    FileClose(1)
                                    Exit Sub
                                End If

                                Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                btnAccunetId6Config.Visible = Me.columns(0)
                                If (Me.columns(0) = "False") Then
                                    Me.LockAccuNetNetworkFile = True
                                    Me.AccunetDevicesConfigured += 1
                                End If
                                txtAccunetDefaultValue6.Text = Me.columns(2)

                                txtAccunetDevice6Esn.Text = Me.columns(3)
                                txtAccunetDevice6Tag.Text = Me.columns(4)

                                TotalNumberOfAccunetDevices += 1

                                If EOF(1) Then
                                    FileClose(1)
                                    AccuNetESNList.AddRange(New String() _
                                    {txtAccunetDevice1Esn.Text,
                                     txtAccunetDevice2Esn.Text,
                                     txtAccunetDevice3Esn.Text,
                                     txtAccunetDevice4Esn.Text,
                                     txtAccunetDevice5Esn.Text,
                                     txtAccunetDevice6Esn.Text})

                                    checkESN()
                                Else
                                    AccuNetNetworkDeviceInfo = LineInput(1)
                                    If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                        Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                        FileClose(1)
                                        Exit Sub
                                    End If

                                    Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                    btnAccunetId7Config.Visible = Me.columns(0)
                                    If (Me.columns(0) = "False") Then
                                        Me.LockAccuNetNetworkFile = True
                                        Me.AccunetDevicesConfigured += 1
                                    End If
                                    txtAccunetDefaultValue7.Text = Me.columns(2)

                                    txtAccunetDevice7Esn.Text = Me.columns(3)
                                    txtAccunetDevice7Tag.Text = Me.columns(4)

                                    TotalNumberOfAccunetDevices += 1

                                    If EOF(1) Then
                                        FileClose(1)
                                        AccuNetESNList.AddRange(New String() _
                                        {txtAccunetDevice1Esn.Text,
                                         txtAccunetDevice2Esn.Text,
                                         txtAccunetDevice3Esn.Text,
                                         txtAccunetDevice4Esn.Text,
                                         txtAccunetDevice5Esn.Text,
                                         txtAccunetDevice6Esn.Text,
                                         txtAccunetDevice7Esn.Text})

                                        checkESN()
                                    Else
                                        AccuNetNetworkDeviceInfo = LineInput(1)
                                        If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                            Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                            FileClose(1)
                                            Exit Sub
                                        End If

                                        Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                        btnAccunetId8Config.Visible = Me.columns(0)
                                        If (Me.columns(0) = "False") Then
                                            Me.LockAccuNetNetworkFile = True
                                            Me.AccunetDevicesConfigured += 1
                                        End If
                                        txtAccunetDefaultValue8.Text = Me.columns(2)

                                        txtAccunetDevice8Esn.Text = Me.columns(3)
                                        txtAccunetDevice8Tag.Text = Me.columns(4)

                                        TotalNumberOfAccunetDevices += 1

                                        If EOF(1) Then
                                            FileClose(1)
                                            AccuNetESNList.AddRange(New String() _
                                            {txtAccunetDevice1Esn.Text,
                                             txtAccunetDevice2Esn.Text,
                                             txtAccunetDevice3Esn.Text,
                                             txtAccunetDevice4Esn.Text,
                                             txtAccunetDevice5Esn.Text,
                                             txtAccunetDevice6Esn.Text,
                                             txtAccunetDevice7Esn.Text,
                                             txtAccunetDevice8Esn.Text})
                                            checkESN()
                                        Else
                                            ' LineInput drops the line ending, so field 4 split
                                            ' from this text holds the tag without a trailing
                                            ' carriage return or line feed. A line ending in a
                                            ' comma, such as "True,a,5,123,", gives an empty tag
                                            ' rather than an error.
                                            AccuNetNetworkDeviceInfo = LineInput(1)

                                            If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                FileClose(1)
                                                Exit Sub
                                            End If

                                            Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                            btnAccunetId9Config.Visible = Me.columns(0)
                                            If (Me.columns(0) = "False") Then
                                                Me.LockAccuNetNetworkFile = True
                                                Me.AccunetDevicesConfigured += 1
                                            End If
                                            txtAccunetDefaultValue9.Text = Me.columns(2)

                                            txtAccunetDevice9Esn.Text = Me.columns(3)
                                            txtAccunetDevice9Tag.Text = Me.columns(4)

                                            TotalNumberOfAccunetDevices += 1

                                            If EOF(1) Then
                                                FileClose(1)
                                                AccuNetESNList.AddRange(New String() _
                                                {txtAccunetDevice1Esn.Text,
                                                 txtAccunetDevice2Esn.Text,
                                                 txtAccunetDevice3Esn.Text,
                                                 txtAccunetDevice4Esn.Text,
                                                 txtAccunetDevice5Esn.Text,
                                                 txtAccunetDevice6Esn.Text,
                                                 txtAccunetDevice7Esn.Text,
                                                 txtAccunetDevice8Esn.Text,
                                                 txtAccunetDevice9Esn.Text})

                                                checkESN()
                                            Else
                                                AccuNetNetworkDeviceInfo = LineInput(1)

                                                If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                    Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                    FileClose(1)
                                                    Exit Sub
                                                End If

                                                Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                btnAccunetId10Config.Visible = Me.columns(0)
                                                If (Me.columns(0) = "False") Then
                                                    Me.LockAccuNetNetworkFile = True
                                                    Me.AccunetDevicesConfigured += 1
                                                End If

                                                txtAccunetDefaultValue10.Text = Me.columns(2)

                                                txtAccunetDevice10Esn.Text = Me.columns(3)
                                                txtAccunetDevice10Tag.Text = Me.columns(4)

                                                ' The count only tallies the lines read and is never
                                                ' checked against the totalizer id. A totalizer id
                                                ' of 15 read with ten device lines shows panel 15,
                                                ' while slots 11 to 20 stay as they were.
                                                TotalNumberOfAccunetDevices += 1
                                                If EOF(1) Then
                                                    FileClose(1)
                                                    AccuNetESNList.AddRange(New String() _
                                               {txtAccunetDevice1Esn.Text,
                                                txtAccunetDevice2Esn.Text,
                                                txtAccunetDevice3Esn.Text,
                                                txtAccunetDevice4Esn.Text,
                                                txtAccunetDevice5Esn.Text,
                                                txtAccunetDevice6Esn.Text,
                                                txtAccunetDevice7Esn.Text,
                                                txtAccunetDevice8Esn.Text,
                                                txtAccunetDevice9Esn.Text,
                                                txtAccunetDevice10Esn.Text})
                                                    checkESN()
                                                Else

                                                    AccuNetNetworkDeviceInfo = LineInput(1)
                                                    If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                        Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                        FileClose(1)
                                                        Exit Sub
                                                    End If

                                                    Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                    btnAccunetId11Config.Visible = Me.columns(0)
                                                    If (Me.columns(0) = "False") Then
                                                        Me.LockAccuNetNetworkFile = True
                                                        Me.AccunetDevicesConfigured += 1
                                                    End If

                                                    txtAccunetDefaultValue11.Text = Me.columns(2)

                                                    txtAccunetDevice11Esn.Text = Me.columns(3)
                                                    txtAccunetDevice11Tag.Text = Me.columns(4)

                                                    TotalNumberOfAccunetDevices += 1

                                                    If EOF(1) Then
                                                        FileClose(1)
                                                        AccuNetESNList.AddRange(New String() _
                                           {txtAccunetDevice1Esn.Text,
                                            txtAccunetDevice2Esn.Text,
                                            txtAccunetDevice3Esn.Text,
                                            txtAccunetDevice4Esn.Text,
                                            txtAccunetDevice5Esn.Text,
                                            txtAccunetDevice6Esn.Text,
                                            txtAccunetDevice7Esn.Text,
                                            txtAccunetDevice8Esn.Text,
                                            txtAccunetDevice9Esn.Text,
                                            txtAccunetDevice10Esn.Text,
                                            txtAccunetDevice11Esn.Text})
                                                        checkESN()
                                                    Else

                                                        AccuNetNetworkDeviceInfo = LineInput(1)
                                                        If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                            Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                            FileClose(1)
                                                            Exit Sub
                                                        End If

                                                        Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                        ' As in slot 1, a field 0 other than "True" or
                                                        ' "False" throws here. The eleven slots before it
                                                        ' are already filled and counted, and they keep
                                                        ' those values when the Catch block runs.
                                                        btnAccunetId12Config.Visible = Me.columns(0)
                                                        If (Me.columns(0) = "False") Then
                                                            Me.LockAccuNetNetworkFile = True
                                                            Me.AccunetDevicesConfigured += 1
                                                        End If

                                                        txtAccunetDefaultValue12.Text = Me.columns(2)

                                                        txtAccunetDevice12Esn.Text = Me.columns(3)
                                                        txtAccunetDevice12Tag.Text = Me.columns(4)

                                                        TotalNumberOfAccunetDevices += 1

                                                        If EOF(1) Then
                                                            FileClose(1)
                                                            AccuNetESNList.AddRange(New String() _
                                           {txtAccunetDevice1Esn.Text,
                                            txtAccunetDevice2Esn.Text,
                                            txtAccunetDevice3Esn.Text,
                                            txtAccunetDevice4Esn.Text,
                                            txtAccunetDevice5Esn.Text,
                                            txtAccunetDevice6Esn.Text,
                                            txtAccunetDevice7Esn.Text,
                                            txtAccunetDevice8Esn.Text,
                                            txtAccunetDevice9Esn.Text,
                                            txtAccunetDevice10Esn.Text,
                                            txtAccunetDevice11Esn.Text,
                                            txtAccunetDevice12Esn.Text})
                                                            checkESN()
                                                        Else
                                                            AccuNetNetworkDeviceInfo = LineInput(1)
                                                            If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                FileClose(1)
                                                                Exit Sub
                                                            End If

                                                            Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                            btnAccunetId13Config.Visible = Me.columns(0)
                                                            If (Me.columns(0) = "False") Then
                                                                Me.LockAccuNetNetworkFile = True
                                                                Me.AccunetDevicesConfigured += 1
                                                            End If

                                                            txtAccunetDefaultValue13.Text = Me.columns(2)

                                                            txtAccunetDevice13Esn.Text = Me.columns(3)
                                                            txtAccunetDevice13Tag.Text = Me.columns(4)

                                                            TotalNumberOfAccunetDevices += 1

                                                            If EOF(1) Then
                                                                FileClose(1)
                                                                AccuNetESNList.AddRange(New String() _
                                                {txtAccunetDevice1Esn.Text,
                                                txtAccunetDevice2Esn.Text,
                                                txtAccunetDevice3Esn.Text,
                                                txtAccunetDevice4Esn.Text,
                                                txtAccunetDevice5Esn.Text,
                                                txtAccunetDevice6Esn.Text,
                                                txtAccunetDevice7Esn.Text,
                                                txtAccunetDevice8Esn.Text,
                                                txtAccunetDevice9Esn.Text,
                                                txtAccunetDevice10Esn.Text,
                                                txtAccunetDevice11Esn.Text,
                                                txtAccunetDevice12Esn.Text,
                                                txtAccunetDevice13Esn.Text})

                                                                checkESN()
                                                            Else

                                                                AccuNetNetworkDeviceInfo = LineInput(1)
                                                                If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                    Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                    FileClose(1)
                                                                    Exit Sub
                                                                End If

                                                                Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                                btnAccunetId14Config.Visible = Me.columns(0)

                                                                If (Me.columns(0) = "False") Then
                                                                    Me.LockAccuNetNetworkFile = True
                                                                    Me.AccunetDevicesConfigured += 1
                                                                End If
                                                                txtAccunetDefaultValue14.Text = Me.columns(2)
                                                                txtAccunetDevice14Esn.Text = Me.columns(3)
                                                                txtAccunetDevice14Tag.Text = Me.columns(4)

                                                                TotalNumberOfAccunetDevices += 1

                                                                If EOF(1) Then
                                                                    FileClose(1)
                                                                    AccuNetESNList.AddRange(New String() _
                                                   {txtAccunetDevice1Esn.Text,
                                                    txtAccunetDevice2Esn.Text,
                                                    txtAccunetDevice3Esn.Text,
                                                    txtAccunetDevice4Esn.Text,
                                                    txtAccunetDevice5Esn.Text,
                                                    txtAccunetDevice6Esn.Text,
                                                    txtAccunetDevice7Esn.Text,
                                                    txtAccunetDevice8Esn.Text,
                                                    txtAccunetDevice9Esn.Text,
                                                    txtAccunetDevice10Esn.Text,
                                                    txtAccunetDevice11Esn.Text,
                                                    txtAccunetDevice12Esn.Text,
                                                    txtAccunetDevice13Esn.Text,
                                                    txtAccunetDevice14Esn.Text})

                                                                    checkESN()
                                                                Else

                                                                    AccuNetNetworkDeviceInfo = LineInput(1)
                                                                    If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                        Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                        FileClose(1)
                                                                        Exit Sub
                                                                    End If

                                                                    Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                                    btnAccunetId15Config.Visible = Me.columns(0)

                                                                    If (Me.columns(0) = "False") Then
                                                                        Me.LockAccuNetNetworkFile = True
                                                                        Me.AccunetDevicesConfigured += 1
                                                                    End If
                                                                    txtAccunetDefaultValue15.Text = Me.columns(2)
                                                                    txtAccunetDevice15Esn.Text = Me.columns(3)
                                                                    txtAccunetDevice15Tag.Text = Me.columns(4)

                                                                    TotalNumberOfAccunetDevices += 1

                                                                    If EOF(1) Then
                                                                        FileClose(1)
                                                                        AccuNetESNList.AddRange(New String() _
                                                        {txtAccunetDevice1Esn.Text,
                                                         txtAccunetDevice2Esn.Text,
                                                         txtAccunetDevice3Esn.Text,
                                                         txtAccunetDevice4Esn.Text,
                                                         txtAccunetDevice5Esn.Text,
                                                         txtAccunetDevice6Esn.Text,
                                                         txtAccunetDevice7Esn.Text,
                                                         txtAccunetDevice8Esn.Text,
                                                         txtAccunetDevice9Esn.Text,
                                                         txtAccunetDevice10Esn.Text,
                                                         txtAccunetDevice11Esn.Text,
                                                         txtAccunetDevice12Esn.Text,
                                                         txtAccunetDevice13Esn.Text,
                                                         txtAccunetDevice14Esn.Text,
                                                         txtAccunetDevice15Esn.Text})

                                                                        checkESN()
                                                                    Else
                                                                        AccuNetNetworkDeviceInfo = LineInput(1)
                                                                        If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                            Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                            FileClose(1)
                                                                            Exit Sub
                                                                        End If

                                                                        Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                                        btnAccunetId16Config.Visible = Me.columns(0)
                                                                        If (Me.columns(0) = "False") Then
                                                                            Me.LockAccuNetNetworkFile = True
                                                                            Me.AccunetDevicesConfigured += 1
                                                                        End If
                                                                        txtAccunetDefaultValue16.Text = Me.columns(2)
                                                                        txtAccunetDevice16Esn.Text = Me.columns(3)
                                                                        txtAccunetDevice16Tag.Text = Me.columns(4)

                                                                        TotalNumberOfAccunetDevices += 1

                                                                        If EOF(1) Then
                                                                            FileClose(1)
                                                                            AccuNetESNList.AddRange(New String() _
                                                    {txtAccunetDevice1Esn.Text,
                                                     txtAccunetDevice2Esn.Text,
                                                     txtAccunetDevice3Esn.Text,
                                                     txtAccunetDevice4Esn.Text,
                                                     txtAccunetDevice5Esn.Text,
                                                     txtAccunetDevice6Esn.Text,
                                                     txtAccunetDevice7Esn.Text,
                                                     txtAccunetDevice8Esn.Text,
                                                     txtAccunetDevice9Esn.Text,
                                                     txtAccunetDevice10Esn.Text,
                                                     txtAccunetDevice11Esn.Text,
                                                     txtAccunetDevice12Esn.Text,
                                                     txtAccunetDevice13Esn.Text,
                                                     txtAccunetDevice14Esn.Text,
                                                     txtAccunetDevice15Esn.Text,
                                                     txtAccunetDevice16Esn.Text})

                                                                            checkESN()
                                                                        Else
                                                                            AccuNetNetworkDeviceInfo = LineInput(1)
                                                                            If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                                Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                                FileClose(1)
                                                                                Exit Sub
                                                                            End If

                                                                            Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'

                                                                            If (Me.columns(0) = "False") Then
                                                                                Me.LockAccuNetNetworkFile = True
                                                                                Me.AccunetDevicesConfigured += 1
                                                                            End If

                                                                            btnAccunetId17Config.Visible = Me.columns(0)

                                                                            txtAccunetDefaultValue17.Text = Me.columns(2)
                                                                            txtAccunetDevice17Esn.Text = Me.columns(3)
                                                                            txtAccunetDevice17Tag.Text = Me.columns(4)

                                                                            TotalNumberOfAccunetDevices += 1

                                                                            If EOF(1) Then
                                                                                FileClose(1)
                                                                                AccuNetESNList.AddRange(New String() _
                                                        {txtAccunetDevice1Esn.Text,
                                                         txtAccunetDevice2Esn.Text,
                                                         txtAccunetDevice3Esn.Text,
                                                         txtAccunetDevice4Esn.Text,
                                                         txtAccunetDevice5Esn.Text,
                                                         txtAccunetDevice6Esn.Text,
                                                         txtAccunetDevice7Esn.Text,
                                                         txtAccunetDevice8Esn.Text,
                                                         txtAccunetDevice9Esn.Text,
                                                         txtAccunetDevice10Esn.Text,
                                                         txtAccunetDevice11Esn.Text,
                                                         txtAccunetDevice12Esn.Text,
                                                         txtAccunetDevice13Esn.Text,
                                                         txtAccunetDevice14Esn.Text,
                                                         txtAccunetDevice15Esn.Text,
                                                         txtAccunetDevice16Esn.Text, txtAccunetDevice17Esn.Text})

                                                                                checkESN()
                                                                            Else
                                                                                AccuNetNetworkDeviceInfo = LineInput(1)
                                                                                If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                                    Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                                    FileClose(1)
                                                                                    Exit Sub
                                                                                End If

                                                                                Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                                                If (Me.columns(0) = "False") Then
                                                                                    Me.LockAccuNetNetworkFile = True
                                                                                    Me.AccunetDevicesConfigured += 1
                                                                                End If

                                                                                btnAccunetId18Config.Visible = Me.columns(0)
                                                                                txtAccunetDefaultValue18.Text = Me.columns(2)
                                                                                txtAccunetDevice18Esn.Text = Me.columns(3)
                                                                                txtAccunetDevice18Tag.Text = Me.columns(4)

                                                                                TotalNumberOfAccunetDevices += 1

                                                                                If EOF(1) Then
                                                                                    FileClose(1)
                                                                                    AccuNetESNList.AddRange(New String() _
                                                         {txtAccunetDevice1Esn.Text,
                                                          txtAccunetDevice2Esn.Text,
                                                          txtAccunetDevice3Esn.Text,
                                                          txtAccunetDevice4Esn.Text,
                                                          txtAccunetDevice5Esn.Text,
                                                          txtAccunetDevice6Esn.Text,
                                                          txtAccunetDevice7Esn.Text,
                                                          txtAccunetDevice8Esn.Text,
                                                          txtAccunetDevice9Esn.Text,
                                                          txtAccunetDevice10Esn.Text,
                                                          txtAccunetDevice11Esn.Text,
                                                          txtAccunetDevice12Esn.Text,
                                                          txtAccunetDevice13Esn.Text,
                                                          txtAccunetDevice14Esn.Text,
                                                          txtAccunetDevice15Esn.Text,
                                                          txtAccunetDevice16Esn.Text, txtAccunetDevice17Esn.Text, txtAccunetDevice18Esn.Text})

                                                                                    checkESN()
                                                                                Else
                                                                                    AccuNetNetworkDeviceInfo = LineInput(1)
                                                                                    If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                                        Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                                        FileClose(1)
                                                                                        Exit Sub
                                                                                    End If

                                                                                    Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                                                    btnAccunetId19Config.Visible = Me.columns(0)
                                                                                    If (Me.columns(0) = "False") Then
                                                                                        Me.LockAccuNetNetworkFile = True
                                                                                        Me.AccunetDevicesConfigured += 1
                                                                                    End If

                                                                                    txtAccunetDefaultValue19.Text = Me.columns(2)
                                                                                    txtAccunetDevice19Esn.Text = Me.columns(3)
                                                                                    txtAccunetDevice19Tag.Text = Me.columns(4)

                                                                                    TotalNumberOfAccunetDevices += 1

                                                                                    If EOF(1) Then
                                                                                        FileClose(1)
                                                                                        AccuNetESNList.AddRange(New String() _
                                                        {txtAccunetDevice1Esn.Text,
                                                         txtAccunetDevice2Esn.Text,
                                                         txtAccunetDevice3Esn.Text,
                                                         txtAccunetDevice4Esn.Text,
                                                         txtAccunetDevice5Esn.Text,
                                                         txtAccunetDevice6Esn.Text,
                                                         txtAccunetDevice7Esn.Text,
                                                         txtAccunetDevice8Esn.Text,
                                                         txtAccunetDevice9Esn.Text,
                                                         txtAccunetDevice10Esn.Text,
                                                         txtAccunetDevice11Esn.Text,
                                                         txtAccunetDevice12Esn.Text,
                                                         txtAccunetDevice13Esn.Text,
                                                         txtAccunetDevice14Esn.Text,
                                                         txtAccunetDevice15Esn.Text,
                                                         txtAccunetDevice16Esn.Text, txtAccunetDevice17Esn.Text, txtAccunetDevice18Esn.Text, txtAccunetDevice19Esn.Text})


                                                                                        checkESN()
                                                                                    Else
                                                                                        ' This is the twentieth and last device line the
                                                                                        ' method reads, matching the number of slots on the
                                                                                        ' form.
                                                                                        AccuNetNetworkDeviceInfo = LineInput(1)
                                                                                        ' As for slots 1 to 19, a bad twentieth line closes
                                                                                        ' the file and returns, so neither the layout
                                                                                        ' block below nor checkESN runs.
                                                                                        If (InStr(AccuNetNetworkDeviceInfo, ",") = Nothing) Then
                                                                                            Call openMessageForm("Error", PublicMessageOptions.CRITICAL, "")
                                                                                            FileClose(1)
                                                                                            Exit Sub
                                                                                        Else

                                                                                            Me.columns = Me.AccuNetNetworkDeviceInfo.Split(",") 't1, t2, t3, t4, t5'
                                                                                            btnAccunetId20Config.Visible = Me.columns(0)
                                                                                            If (Me.columns(0) = "False") Then
                                                                                                Me.LockAccuNetNetworkFile = True
                                                                                                Me.AccunetDevicesConfigured += 1
                                                                                            End If

                                                                                            txtAccunetDefaultValue20.Text = Me.columns(2)
                                                                                            txtAccunetDevice20Esn.Text = Me.columns(3)
                                                                                            txtAccunetDevice20Tag.Text = Me.columns(4)

                                                                                            ' After this step the count is at most 20, the
                                                                                            ' largest value any loading path can give. Only the
                                                                                            ' typed entry further down can produce a larger one.
                                                                                            TotalNumberOfAccunetDevices += 1

                                                                                            ' EOF here means the file held exactly twenty device
                                                                                            ' lines after the totalizer line.
                                                                                            If EOF(1) Then
                                                                                                FileClose(1)
                                                                                                AccuNetESNList.AddRange(New String() _
                                                                {txtAccunetDevice1Esn.Text,
                                                                 txtAccunetDevice2Esn.Text,
                                                                 txtAccunetDevice3Esn.Text,
                                                                 txtAccunetDevice4Esn.Text,
                                                                 txtAccunetDevice5Esn.Text,
                                                                 txtAccunetDevice6Esn.Text,
                                                                 txtAccunetDevice7Esn.Text,
                                                                 txtAccunetDevice8Esn.Text,
                                                                 txtAccunetDevice9Esn.Text,
                                                                 txtAccunetDevice10Esn.Text,
                                                                 txtAccunetDevice11Esn.Text,
                                                                 txtAccunetDevice12Esn.Text,
                                                                 txtAccunetDevice13Esn.Text,
                                                                 txtAccunetDevice14Esn.Text,
                                                                 txtAccunetDevice15Esn.Text,
                                                                 txtAccunetDevice16Esn.Text, txtAccunetDevice17Esn.Text, txtAccunetDevice18Esn.Text, txtAccunetDevice19Esn.Text, txtAccunetDevice20Esn.Text})


                                                                                                checkESN()
                                                                                            Else
                                                                                                ' Reached when more lines follow the twentieth
                                                                                                ' device line. They are never read, the count stays
                                                                                                ' at 20, and the file is closed with no message
                                                                                                ' about the skipped lines.
                                                                                                FileClose(1)
                                                                                                ' These are the same twenty serial numbers as in the
                                                                                                ' exact-fit branch above, so checkESN gets the same
                                                                                                ' input whether or not extra lines followed.
                                                                                                AccuNetESNList.AddRange(New String() {txtAccunetDevice1Esn.Text, txtAccunetDevice2Esn.Text, txtAccunetDevice3Esn.Text, txtAccunetDevice4Esn.Text, txtAccunetDevice5Esn.Text, txtAccunetDevice6Esn.Text, txtAccunetDevice7Esn.Text, txtAccunetDevice8Esn.Text, txtAccunetDevice9Esn.Text, txtAccunetDevice10Esn.Text, txtAccunetDevice11Esn.Text, txtAccunetDevice12Esn.Text, txtAccunetDevice13Esn.Text, txtAccunetDevice14Esn.Text, txtAccunetDevice15Esn.Text, txtAccunetDevice16Esn.Text, txtAccunetDevice17Esn.Text, txtAccunetDevice18Esn.Text, txtAccunetDevice19Esn.Text, txtAccunetDevice20Esn.Text})
                                                                                                checkESN()

                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If

                                                                End If

                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' A zero count at this point means no device line was counted. Val reads the leading
            ' number from the typed text and gives 0 for empty or non-numeric input, which
            ' includes a cancelled box. CInt then rounds, so "7.5" gives 8. Any result outside 1
            ' to 20 skips the whole layout block below.
PromptForDeviceCount:
            ' Only the jump from a totalizer-only file arrives here with a count of 0, because
            ' every path through the slot blocks that reaches this point has counted at least one
            ' device line.
            If (TotalNumberOfAccunetDevices = 0) Then
                ' A very large entry such as 1e20 makes CInt overflow, and the exception goes to
                ' the Catch block. No device line was read on this path, so
                ' AccunetDevicesConfigured keeps its entry value. For example, with 0 on entry and
                ' 5 typed, the two differ and the totalizer button is hidden.
                TotalNumberOfAccunetDevices = CInt(Val(InputBox(Prompt:="ENTER The Total Number Of AccuNet Devices for this network.",
                                                       Title:="Configure A New AccuNet Network")))
            End If

            ' Locking, the totalizer button and the form size are only handled for 1 to 20
            ' devices, the number of slots on the form.
            If ((TotalNumberOfAccunetDevices > 0) And (TotalNumberOfAccunetDevices < 21)) Then
                ' Fields are only ever switched to read-only here. With no configured device they
                ' keep whatever ReadOnly state they already had.
                If (LockAccuNetNetworkFile = True) Then
                    txtAccunetDefaultValue1.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue2.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue3.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue4.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue5.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue6.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue7.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue8.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue9.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue10.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue11.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue12.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue13.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue14.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue15.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue16.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue17.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue18.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue19.ReadOnly = Me.LockAccuNetNetworkFile
                    txtAccunetDefaultValue20.ReadOnly = Me.LockAccuNetNetworkFile
                End If
                ' The totalizer button is offered only when every counted device line had "False"
                ' in field 0. For example, three lines with two of them configured keep it hidden.
                If (Me.AccunetDevicesConfigured = Me.TotalNumberOfAccunetDevices) Then
                    ' For a nonzero totalizer id this check leaves the text unchanged, so the
                    ' button keeps the text it already had unless the next check sets it.
                    If AccuNetTotalizerId = 0 Then
                        btnConfigureDeviceAsTotalizer.Text = "Configure Device As Totalizer"
                    End If
                    ' This check runs after the previous one, so its text wins when both hold. For
                    ' example, a totalizer id of 0 with an AccuNetId that Val reads as 0 gets the
                    ' Reconfigure text.
                    If Me.AccuNetTotalizerId = Val(Mod1_PublicVars.AccuNetId) Then
                        ' Val reads only the leading number of AccuNetId, so an AccuNetId of
                        ' "12abc" matches a totalizer id of 12.
                        btnConfigureDeviceAsTotalizer.Text = " Reconfigure Device As Totalizer"
                    End If
                    ' The button is shown only for a network without a totalizer, or on the
                    ' totalizer device itself. When another device is the totalizer, Visible is
                    ' not set in this branch and keeps its earlier value.
                    If AccuNetTotalizerId = 0 Or (AccuNetTotalizerId = Val(Mod1_PublicVars.AccuNetId)) Then
                        ' For example, totalizer id 0 shows the button on any device, and id 7
                        ' shows it when AccuNetId reads as 7. On device 3, id 7 leaves Visible
                        ' unchanged.
                        btnConfigureDeviceAsTotalizer.Visible = True
                    End If

                    ' In this branch every counted device is configured, so field 0 being "False"
                    ' has hidden every config button read above. The totalizer button moves into
                    ' the empty spot of the current device's button. An AccuNetId that Val does
                    ' not read as 1 to 20 leaves the button where it was.
                    Select Case Val(Mod1_PublicVars.AccuNetId)

                        ' Val returns a Double, so an AccuNetId of "3" matches Case 3, while "3.5"
                        ' matches no case and leaves the button where it was. The move happens
                        ' even when the checks above did not make the button visible.
                        Case 1
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId1Config.Location
                        Case 2
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId2Config.Location
                        Case 3
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId3Config.Location
                        Case 4
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId4Config.Location
                        Case 5
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId5Config.Location
                        Case 6
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId6Config.Location
                        Case 7
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId7Config.Location
                        Case 8
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId8Config.Location
                        Case 9
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId9Config.Location
                        Case 10
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId10Config.Location
                        Case 11
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId11Config.Location
                        Case 12
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId12Config.Location
                        Case 13
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId13Config.Location
                        Case 14
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId14Config.Location
                        Case 15
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId15Config.Location
                        Case 16
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId16Config.Location
                        Case 17
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId17Config.Location
                        Case 18
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId18Config.Location
                        Case 19
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId19Config.Location
                        Case 20
                            btnConfigureDeviceAsTotalizer.Location = btnAccunetId20Config.Location
                    End Select
                Else
                    ' The button is hidden whenever the configured count differs from the device
                    ' count, such as when one device still shows its config button.
                    btnConfigureDeviceAsTotalizer.Visible = False
                End If
                ' SetFormSize runs last, after the totalizer button's text, visibility and
                ' location have been set, on both branches of the count comparison.
                Call SetFormSize()
            End If

        Catch ex As Exception
            ' With DebugModeFlag set, the full exception text is shown and the user may end the
            ' program. With neither debug flag set, the exception is dropped with no message and
            ' the method stops where it failed.
            If AccuNetFileOpened Then FileClose(1)
            ' ex.ToString puts the exception type, message and stack trace in one box. The second
            ' box only asks whether to end the program.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                ' vbYes is the same value as MsgBoxResult.Yes, which the main form's handler uses
                ' for the same prompt. Answering No moves on to the second debug flag check, and
                ' then the method ends.
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    ' The flag is set first because Application.Exit raises the closing events of
                    ' open forms before it returns. The End that follows then stops the process at
                    ' once.
                    Application.Exit()
                    End
                End If
            End If
            ' This is a separate flag from DebugModeFlag. With both set, the error is reported
            ' twice: first in full, then as message and stack trace.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub


End Class
