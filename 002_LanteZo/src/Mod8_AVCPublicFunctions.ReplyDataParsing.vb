' Turns one reply line of the form descriptor=value,value,... into module-level state. ParsesData
' first screens the line. It then splits the text after the first equals sign on commas into the
' shared fields v1 to v30. When the descriptor is vavCfg, it copies those fields into one of the
' AVC5_vavCfg0 to AVC5_vavCfg3 sets, chosen by the value in v1. The returned string shows which
' path was taken: "0" for empty, malformed or failed input, the input itself for replies holding
' Unknown or a question mark, the descriptor for a handled vavCfg reply, and "-1 Nothing to
' process" for any other descriptor; because v1 to v30, ParmDesc and InitialDataString are shared,
' each call overwrites what the previous call left there.
Partial Module Mod8_AVCPublicFunctions


    ''' <summary>
    ''' The function returns a String, so the integer 0 assigned on the failure paths reaches the
    ''' caller as "0". Worked case: "vavCfg=2,450,100,900" sets v1 to "2", v2 to "450", v3 to "100"
    ''' and v4 to "900". It leaves v5 to v30 empty, writes the AVC5_vavCfg2 set and returns
    ''' "vavCfg".
    ''' </summary>
    Public Function ParsesData(ByVal DataString As String) As String
        ' Holds the part of the reply still to be split; it shrinks by one field in each splitting
        ' block below.
        Dim Data0 As String

        ' An empty reply skips all parsing, including the reset of v1 to v30, and jumps to the
        ' common exit that returns "0".
        If DataString = "" Then
            GoTo NoRespNow
        End If
        ' Stored before any check, so it holds the raw line even for replies that are rejected
        ' further down.
        InitialDataString = DataString
        Try
            ' Every field is cleared first because the splitting below stops at the last value
            ' present. A reply with five values therefore leaves v6 to v30 empty rather than
            ' holding values from an earlier reply.
            v1 = ""
            v2 = ""
            v3 = ""
            v4 = ""
            v5 = ""
            v6 = ""
            v7 = ""
            v8 = ""
            v9 = ""
            v10 = ""
            v11 = ""
            v12 = ""
            v13 = ""
            v14 = ""
            v15 = ""
            v16 = ""
            v17 = ""
            v18 = ""
            v19 = ""
            v20 = ""
            v21 = ""
            v22 = ""
            v23 = ""
            v24 = ""
            v25 = ""
            v26 = ""
            v27 = ""
            v28 = ""
            v29 = ""
            v30 = ""

            ReturnValue = ""
            ParmDesc = ""
            ' InStr returns 0 when there is no equals sign and 1 when it is the first character.
            ' Both a missing separator and a missing descriptor therefore go to the "0" exit.
            If InStr(DataString, "=") < 2 Then GoTo NoRespNow
            ' This copy of the descriptor is used only for the length check that follows; it is
            ' taken again below with a trailing space removed.
            ParmDesc = Left(DataString, InStr(DataString, "=") - 1)
            ' Measured before the trailing space is trimmed, so "ab =" passes here with length 3
            ' and becomes "ab" only further down.
            If Len(ParmDesc) < 3 Then GoTo NoRespNow
            ' Checked before the question mark test, so a reply containing both shows the warning
            ' box. Either way the untouched reply is returned, with v1 to v30 left empty.
            If InStr(DataString, "Unknown") Then
                MsgBox("Request / Response" & vbCr & vbCr & DataString, vbExclamation, "-Returned Unknown- Error")
                ParsesData = DataString
                Exit Function
            End If
            ' A question mark anywhere in the line, including inside the values, returns the line
            ' unchanged with v1 to v30 left empty. Such a line only reaches this point if it also
            ' passed the equals sign and length checks above.
            If InStr(DataString, "?") Then
                ParsesData = DataString
                Exit Function
            End If


            If InStr(DataString, "=") Then
                ' Recomputed from the first equals sign, and at most one trailing space is
                ' removed. So "vavCfg  =" keeps one space, matches no Case below and yields "-1
                ' Nothing to process". Spaces after the equals sign are not removed and stay in
                ' v1.
                ParmDesc = Left(DataString, InStr(DataString, "=") - 1)
                If Right(ParmDesc, 1) = " " Then ParmDesc = Left(ParmDesc, Len(ParmDesc) - 1)
                'next line spaces equalsign
                Data0 = Right(DataString, Len(DataString) - InStr(DataString, "="))
                'next line spaces comma after numerical parms
                If InStr(Data0, ",") Then
                    ' Each of these blocks takes the text up to the first comma as the next field
                    ' and keeps only what follows that comma in Data0. For "1,500,200", v1 becomes
                    ' "1" and Data0 becomes "500,200", since Right keeps Len minus the comma
                    ' position, 9 - 2 = 7 characters.
                    v1 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    ' With no comma left, the remainder is the last value. Data0 is emptied and
                    ' control jumps past the remaining blocks, leaving the higher-numbered fields
                    ' as cleared above; a trailing comma therefore yields an empty final field.
                    v1 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                ' Same step for the second field; each following block repeats it one field
                ' higher, so a reply with n values (n up to 30) fills v1 to vn.
                If InStr(Data0, ",") Then
                    v2 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v2 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v3 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v3 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v4 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v4 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v5 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v5 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v6 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v6 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v7 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v7 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v8 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v8 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v9 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v9 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v10 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v10 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v11 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v11 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v12 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v12 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v13 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v13 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v14 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v14 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v15 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v15 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v16 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v16 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v17 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v17 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v18 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v18 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v19 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v19 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v20 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v20 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v21 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v21 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v22 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v22 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v23 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v23 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v24 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v24 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v25 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v25 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v26 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v26 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v27 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v27 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v28 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v28 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                If InStr(Data0, ",") Then
                    v29 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v29 = Data0
                    Data0 = ""
                    GoTo ParmDone
                End If
                ' Last slot: if a comma still follows, v30 takes only the text before it.
                ' Everything after the thirtieth comma is dropped, because Data0 is not read
                ' again.
                If InStr(Data0, ",") Then
                    v30 = Left(Data0, InStr(Data0, ",") - 1)
                    Data0 = Right(Data0, Len(Data0) - (InStr(Data0, ",") + 0))
                Else
                    v30 = Data0
                    Data0 = ""
                End If
            Else

            End If
' Reached by the GoTo in whichever block found the last value, or by falling through after v30.
ParmDone:

            ' Only vavCfg has a handler; every other descriptor falls through to the "-1 Nothing
            ' to process" return below, after its values were still split into v1 to v30.
            Select Case ParmDesc
                Case "vavCfg"
                    ' v1 selects which of the four configuration sets receives the values, and the
                    ' string is compared as a number, so "2" selects set 2. Any other number
                    ' assigns nothing here, but the descriptor is still returned below.
                    If v1 = 0 Then
                        ' Setpoint, volume and limit fields pass through Val and then Format with
                        ' "0", which keeps the leading number and rounds it to a whole value. So
                        ' "450.6" becomes "451", "12abc" becomes "12", and an empty or non-numeric
                        ' field becomes "0".
                        AVC5_vavCfg0Setpoint = Format(Val(v2), "0")
                        AVC5_vavCfg0CfmMinVol = Format(Val(v3), "0")
                        AVC5_vavCfg0CfmMaxVol = Format(Val(v4), "0")
                        ' Delay and enable fields are copied as received, so an empty field stays
                        ' empty and any spaces are kept.
                        AVC5_vavCfg0CfmAlarmInDelay = v5
                        AVC5_vavCfg0CfmAlarmOutDelay = v6
                        AVC5_vavCfg0CfmAlarmLowerLimit = Format(Val(v7), "0")
                        AVC5_vavCfg0CfmAlarmUpperLimit = Format(Val(v8), "0")
                        AVC5_vavCfg0CfmAlarmEnable = v9
                        AVC5_vavCfg0CfmDevAlarmInDelay = v10
                        AVC5_vavCfg0CfmDevAlarmOutDelay = v11
                        AVC5_vavCfg0CfmDevAlarmLowerLimit = Format(Val(v12), "0")
                        AVC5_vavCfg0CfmDevAlarmUpperLimit = Format(Val(v13), "0")
                        AVC5_vavCfg0CfmDevAlarmEnable = v14
                        AVC5_vavCfg0FvAlarmInDelay = v15
                        AVC5_vavCfg0FvAlarmOutDelay = v16
                        AVC5_vavCfg0FvAlarmLowerLimit = Format(Val(v17), "0")
                        AVC5_vavCfg0FvAlarmUpperLimit = Format(Val(v18), "0")
                        AVC5_vavCfg0FvAlarmEnable = v19
                        AVC5_vavCfg0FvDevAlarmInDelay = v20
                        AVC5_vavCfg0FvDevAlarmOutDelay = v21
                        AVC5_vavCfg0FvDevAlarmLowerLimit = Format(Val(v22), "0")
                        AVC5_vavCfg0FvDevAlarmUpperLimit = Format(Val(v23), "0")
                        AVC5_vavCfg0FvDevAlarmEnable = v24
                        AVC5_vavCfg0SashPositionAlarmIndelay = v25
                        AVC5_vavCfg0SashPositionAlarmOutDelay = v26
                        AVC5_vavCfg0SashPositionAlarmLowerLimit = Format(Val(v27), "0")
                        AVC5_vavCfg0SashPositionAlarmUpperLimit = Format(Val(v28), "0")
                        AVC5_vavCfg0SashPositinAlarmEnable = v29
                        AVC5_vavCfg0RelayInverted = v30
                    ElseIf v1 = 1 Then
                        AVC5_vavCfg1Setpoint = Format(Val(v2), "0")
                        AVC5_vavCfg1CfmMinVol = Format(Val(v3), "0")
                        AVC5_vavCfg1CfmMaxVol = Format(Val(v4), "0")
                        AVC5_vavCfg1CfmAlarmInDelay = v5
                        AVC5_vavCfg1CfmAlarmOutDelay = v6
                        AVC5_vavCfg1CfmAlarmLowerLimit = Format(Val(v7), "0")
                        AVC5_vavCfg1CfmAlarmUpperLimit = Format(Val(v8), "0")
                        AVC5_vavCfg1CfmAlarmEnable = v9
                        AVC5_vavCfg1CfmDevAlarmInDelay = v10
                        AVC5_vavCfg1CfmDevAlarmOutDelay = v11
                        AVC5_vavCfg1CfmDevAlarmLowerLimit = Format(Val(v12), "0")
                        AVC5_vavCfg1CfmDevAlarmUpperLimit = Format(Val(v13), "0")
                        AVC5_vavCfg1CfmDevAlarmEnable = v14
                        AVC5_vavCfg1FvAlarmInDelay = v15
                        AVC5_vavCfg1FvAlarmOutDelay = v16
                        AVC5_vavCfg1FvAlarmLowerLimit = Format(Val(v17), "0")
                        AVC5_vavCfg1FvAlarmUpperLimit = Format(Val(v18), "0")
                        AVC5_vavCfg1FvAlarmEnable = v19
                        AVC5_vavCfg1FvDevAlarmInDelay = v20
                        AVC5_vavCfg1FvDevAlarmOutDelay = v21
                        AVC5_vavCfg1FvDevAlarmLowerLimit = Format(Val(v22), "0")
                        AVC5_vavCfg1FvDevAlarmUpperLimit = Format(Val(v23), "0")
                        AVC5_vavCfg1FvDevAlarmEnable = v24
                        AVC5_vavCfg1SashPositionAlarmIndelay = v25
                        AVC5_vavCfg1SashPositionAlarmOutDelay = v26
                        AVC5_vavCfg1SashPositionAlarmLowerLimit = Format(Val(v27), "0")
                        AVC5_vavCfg1SashPositionAlarmUpperLimit = Format(Val(v28), "0")
                        AVC5_vavCfg1SashPositinAlarmEnable = v29
                        AVC5_vavCfg1RelayInverted = v30
                    ElseIf v1 = 2 Then
                        AVC5_vavCfg2Setpoint = Format(Val(v2), "0")
                        AVC5_vavCfg2CfmMinVol = Format(Val(v3), "0")
                        AVC5_vavCfg2CfmMaxVol = Format(Val(v4), "0")
                        AVC5_vavCfg2CfmAlarmInDelay = v5
                        AVC5_vavCfg2CfmAlarmOutDelay = v6
                        AVC5_vavCfg2CfmAlarmLowerLimit = Format(Val(v7), "0")
                        AVC5_vavCfg2CfmAlarmUpperLimit = Format(Val(v8), "0")
                        AVC5_vavCfg2CfmAlarmEnable = v9
                        AVC5_vavCfg2CfmDevAlarmInDelay = v10
                        AVC5_vavCfg2CfmDevAlarmOutDelay = v11
                        AVC5_vavCfg2CfmDevAlarmLowerLimit = Format(Val(v12), "0")
                        AVC5_vavCfg2CfmDevAlarmUpperLimit = Format(Val(v13), "0")
                        AVC5_vavCfg2CfmDevAlarmEnable = v14
                        AVC5_vavCfg2FvAlarmInDelay = v15
                        AVC5_vavCfg2FvAlarmOutDelay = v16
                        AVC5_vavCfg2FvAlarmLowerLimit = Format(Val(v17), "0")
                        AVC5_vavCfg2FvAlarmUpperLimit = Format(Val(v18), "0")
                        AVC5_vavCfg2FvAlarmEnable = v19
                        AVC5_vavCfg2FvDevAlarmInDelay = v20
                        AVC5_vavCfg2FvDevAlarmOutDelay = v21
                        AVC5_vavCfg2FvDevAlarmLowerLimit = Format(Val(v22), "0")
                        AVC5_vavCfg2FvDevAlarmUpperLimit = Format(Val(v23), "0")
                        AVC5_vavCfg2FvDevAlarmEnable = v24
                        AVC5_vavCfg2SashPositionAlarmIndelay = v25
                        AVC5_vavCfg2SashPositionAlarmOutDelay = v26
                        AVC5_vavCfg2SashPositionAlarmLowerLimit = Format(Val(v27), "0")
                        AVC5_vavCfg2SashPositionAlarmUpperLimit = Format(Val(v28), "0")
                        AVC5_vavCfg2SashPositinAlarmEnable = v29
                        AVC5_vavCfg2RelayInverted = v30
                    ElseIf v1 = 3 Then
                        AVC5_vavCfg3Setpoint = Format(Val(v2), "0")
                        AVC5_vavCfg3CfmMinVol = Format(Val(v3), "0")
                        AVC5_vavCfg3CfmMaxVol = Format(Val(v4), "0")
                        AVC5_vavCfg3CfmAlarmInDelay = v5
                        AVC5_vavCfg3CfmAlarmOutDelay = v6
                        AVC5_vavCfg3CfmAlarmLowerLimit = Format(Val(v7), "0")
                        AVC5_vavCfg3CfmAlarmUpperLimit = Format(Val(v8), "0")
                        AVC5_vavCfg3CfmAlarmEnable = v9
                        AVC5_vavCfg3CfmDevAlarmInDelay = v10
                        AVC5_vavCfg3CfmDevAlarmOutDelay = v11
                        AVC5_vavCfg3CfmDevAlarmLowerLimit = Format(Val(v12), "0")
                        AVC5_vavCfg3CfmDevAlarmUpperLimit = Format(Val(v13), "0")
                        AVC5_vavCfg3CfmDevAlarmEnable = v14
                        AVC5_vavCfg3FvAlarmInDelay = v15
                        AVC5_vavCfg3FvAlarmOutDelay = v16
                        AVC5_vavCfg3FvAlarmLowerLimit = Format(Val(v17), "0")
                        AVC5_vavCfg3FvAlarmUpperLimit = Format(Val(v18), "0")
                        AVC5_vavCfg3FvAlarmEnable = v19
                        AVC5_vavCfg3FvDevAlarmInDelay = v20
                        AVC5_vavCfg3FvDevAlarmOutDelay = v21
                        AVC5_vavCfg3FvDevAlarmLowerLimit = Format(Val(v22), "0")
                        AVC5_vavCfg3FvDevAlarmUpperLimit = Format(Val(v23), "0")
                        AVC5_vavCfg3FvDevAlarmEnable = v24
                        AVC5_vavCfg3SashPositionAlarmIndelay = v25
                        AVC5_vavCfg3SashPositionAlarmOutDelay = v26
                        AVC5_vavCfg3SashPositionAlarmLowerLimit = Format(Val(v27), "0")
                        AVC5_vavCfg3SashPositionAlarmUpperLimit = Format(Val(v28), "0")
                        AVC5_vavCfg3SashPositinAlarmEnable = v29
                        AVC5_vavCfg3RelayInverted = v30
                    End If
                    ' Returning the descriptor marks a vavCfg reply as applied, and this path
                    ' skips the "-1" result below.
                    ParsesData = ParmDesc
                    Exit Function

                Case Else


            End Select

            'log the commnads
            If LogRx Then

            End If
            ' Clearing the parameter changes only the local copy, since it is passed ByVal; the
            ' caller's string is unchanged.
            DataString = ""
            ' Reached for any descriptor without a Case of its own; the split values remain in v1
            ' to v30.
            ParsesData = "-1 Nothing to process"
            Exit Function

        Catch ex As Exception
            ' The text is matched anywhere in the exception message. On a match, the serial port
            ' on frmCommunications is released, two message boxes are shown and that form is
            ' closed.
            If InStr(ex.Message, "A device attached to the system") Then
                frmCommunications.SerialPort1.Dispose()
                frmCommunications.SerialPort1.Close()

                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()

            End If

            ' With the debug flag set, the message and stack trace are shown and the function
            ' returns "0" here. Without it, control leaves the Catch and reaches the same "0"
            ' result at NoRespNow.
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
                DataString = ""
                ParsesData = 0
                Exit Function
            End If
        End Try

' Common exit for empty input, a line without a usable descriptor, and exceptions when not in
' debug mode.
NoRespNow:
        If LogRx Then

        End If
        If InStr(DataString, "task starting") Then

        End If
        DataString = ""
        ' The integer 0 becomes the string "0" because the function returns String. Callers can
        ' tell this result apart from the "-1 Nothing to process" string and from a returned
        ' descriptor.
        ParsesData = 0
    End Function


End Module
