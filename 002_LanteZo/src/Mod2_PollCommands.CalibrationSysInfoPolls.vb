' Sends text commands to a device through frmCommunications.PollData and parses replies of the
' form "key=a,b,c". Each poll first raises the process priority to High and stores the raw reply
' in ResponceString. A reply that contains "Unknown Command/Key" or equals "ERROR" is shown in a
' critical message box. Any other reply becomes the tooltip of the matching button, and the piece
' after the first "=" is trimmed and split on commas into fields that are stored in module-level
' variables or returned. sysInfo1GARVIDEX relies on sysInfo1 returning a one-element array on
' failure, so it can skip updating the stored values.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Diagnostics
Imports System.Management.ManagementObject
Imports System
Imports System.Array

Partial Module Mod2_PollCommands

    ''' <summary>
    ''' Parses five reply fields into CfmCal0 and the Ch1_2 low and high Hz and Cfm variables, in
    ''' that order. For example, "cfmCal= 1,20,300,60,900" trims to "1,20,300,60,900" and gives the
    ''' fields "1","20","300","60","900". If the reply has fewer than five fields, the first missing
    ''' index throws, and the fields assigned before it keep their new values.
    ''' </summary>
    Public Sub cfmCal_0()
        Try
            Dim PriorityCurrentProcess As Process = Process.GetCurrentProcess()
            ' The priority is raised on every poll and is not set back anywhere in this module.
            PriorityCurrentProcess.PriorityClass = ProcessPriorityClass.High

            Dim Temp1 As Object
            Dim Temp2 As Object
            Dim Temp3() As String

            Temp1 = frmCommunications.PollData("cfmCal=0", "cfmCal=0")
            ResponceString = Temp1

            ' InStr returns the match position, or 0 when there is no match, so any nonzero
            ' position makes the test true. A failure reply skips parsing and leaves the stored
            ' values unchanged.
            If InStr(Temp1, "Unknown Command/Key") Or Temp1 = "ERROR" Then
                MsgBox(Temp1, MsgBoxStyle.Critical, Temp1)
            Else
                ' The tooltip shows the whole raw reply, including the key, so the last result can
                ' be checked by hovering over the button.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cfmCal_0, Temp1)

                ' Splitting on every "=" means index 1 holds only the text between the first and
                ' second "=". A reply with no "=" throws here, and the Catch block handles it.
                Temp2 = Temp1.split("="c)
                Temp2 = Trim(Temp2(1))
                Temp3 = Temp2.Split(","c)


                CfmCal0 = Temp3(0)
                CfmCal0Ch1_2LowHz = Temp3(1)
                CfmCal0Ch1_2LowCfm = Temp3(2)
                CfmCal0Ch1_2HighHz = Temp3(3)
                CfmCal0Ch1_2HighCfm = Temp3(4)
            End If

        Catch ex As Exception
            ' Without DebugModeFlag, the exception is silently dropped and the caller carries on.
            ' Answering Yes sets ForceCloseFromMainUI before Application.Exit, and End then stops
            ' the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            ' This check runs separately from DebugModeFlag, so both sets of message boxes can
            ' appear for one exception.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Follows the same steps as cfmCal_0, but sends "cfmCal=1", updates btn_cfmCal_1 and fills the
    ''' CfmCal1 and Ch3_4 variables.
    ''' </summary>
    Public Sub cfmCal_1()
        Try
            Dim PriorityCurrentProcess As Process = Process.GetCurrentProcess()
            PriorityCurrentProcess.PriorityClass = ProcessPriorityClass.High

            Dim Temp1 As Object
            Dim Temp2 As Object
            Dim Temp3() As String

            Temp1 = frmCommunications.PollData("cfmCal=1", "cfmCal=1")
            ResponceString = Temp1

            If InStr(Temp1, "Unknown Command/Key") Or Temp1 = "ERROR" Then
                MsgBox(Temp1, MsgBoxStyle.Critical, Temp1)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cfmCal_1, Temp1)

                Temp2 = Temp1.split("="c)
                Temp2 = Trim(Temp2(1))
                Temp3 = Temp2.Split(","c)


                CfmCal1 = Temp3(0)
                CfmCal1Ch3_4LowHz = Temp3(1)
                CfmCal1Ch3_4LowCfm = Temp3(2)
                CfmCal1Ch3_4HighHz = Temp3(3)
                CfmCal1Ch3_4HighCfm = Temp3(4)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Keeps only the first comma field, as DuctArea. For example, "fArea= 1.5,x" stores "1.5", and
    ''' any further fields are ignored.
    ''' </summary>
    Public Sub fArea()
        Try
            Dim PriorityCurrentProcess As Process = Process.GetCurrentProcess()
            PriorityCurrentProcess.PriorityClass = ProcessPriorityClass.High

            Dim Temp1 As Object
            Dim Temp2 As Object
            Dim Temp3() As String

            Temp1 = frmCommunications.PollData("fArea", "fArea=")
            ResponceString = Temp1

            If InStr(Temp1, "Unknown Command/Key") Or Temp1 = "ERROR" Then
                MsgBox(Temp1, MsgBoxStyle.Critical, Temp1)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_fArea, Temp1)

                Temp2 = Temp1.split("="c)
                Temp2 = Trim(Temp2(1))
                Temp3 = Temp2.Split(","c)

                DuctArea = Temp3(0)

            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Returns the reply fields as a String array on success. An error reply or a caught exception
    ''' falls through to a one-element Integer array, so callers can tell failure apart by its
    ''' length.
    ''' </summary>
    Public Function sysInfo1() As Array
        Try
            Dim PriorityCurrentProcess As Process = Process.GetCurrentProcess()
            PriorityCurrentProcess.PriorityClass = ProcessPriorityClass.High

            Dim Temp1 As Object
            Dim Temp2 As Object
            Dim Temp3() As String

            Temp1 = frmCommunications.PollData("sysInfo1", "sysInfo1=")
            ResponceString = Temp1

            If InStr(Temp1, "Unknown Command/Key") Or Temp1 = "ERROR" Then
                MsgBox(Temp1, MsgBoxStyle.Critical, Temp1)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_sysInfo1, Temp1)

                Temp2 = Temp1.split("="c)
                Temp2 = Trim(Temp2(1))
                Temp3 = Temp2.Split(","c)
                ' This is the only successful exit. Both the error branch and the Catch block
                ' reach the fallback array after End Try.
                Return Temp3

            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        ' The length of one is what sysInfo1GARVIDEX checks. A genuine one-field reply also has
        ' length one and is treated the same way.
        Dim Temp4() As Integer = {1}
        Return Temp4
    End Function
    ''' <summary>
    ''' Needs at least five fields, and seven when GARVIDEXFirmwareTest returns True. A shorter result
    ''' (an error reply gives one field) returns at once and leaves the stored values as they were.
    ''' </summary>
    Public Sub sysInfo1GARVIDEX()
        ' GARVIDEXFirmwareTest is called up to three times, and its result sets the minimum
        ' length. For example, if it returns True and the reply has six fields, 6 < 7 causes an
        ' early exit and nothing is stored.
        Dim sysInfo As Array = sysInfo1()
        If sysInfo.Length < If(GARVIDEXFirmwareTest(), 7, 5) Then Exit Sub

        BACnetBoardStatus = sysInfo(0)
        UsbPowerStatus = sysInfo(1)
        AccunetBoardStatus = sysInfo(2)
        AcPowerStatus = sysInfo(3)
        DisplayStatus = sysInfo(4)


        ' Indices 5 and 6 are read only when the firmware test passes, which matches the
        ' seven-field minimum checked above.
        If GARVIDEXFirmwareTest() Then
            AccuNetStatus = sysInfo(5)
        End If
        If GARVIDEXFirmwareTest() Then
            BluetoothBoardStatus = sysInfo(6)
        End If

    End Sub


    ''' <summary>
    ''' Sends "flashRest" and only checks the reply for failure. Nothing is parsed, stored or put
    ''' into a tooltip, apart from ResponceString.
    ''' </summary>
    Public Sub flshRest()
        Try
            Dim PriorityCurrentProcess As Process = Process.GetCurrentProcess()
            PriorityCurrentProcess.PriorityClass = ProcessPriorityClass.High

            Dim Temp1 As Object

            Temp1 = frmCommunications.PollData("flashRest", "flshRest=")
            ResponceString = Temp1

            If InStr(Temp1, "Unknown Command/Key") Or Temp1 = "ERROR" Then
                MsgBox(Temp1, MsgBoxStyle.Critical, Temp1)
            End If


        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Follows the same steps as flshRest, but sends "flshWrite". On success, the only trace left
    ''' is the raw reply in ResponceString.
    ''' </summary>
    Public Sub flshWrite()
        Try
            Dim PriorityCurrentProcess As Process = Process.GetCurrentProcess()
            PriorityCurrentProcess.PriorityClass = ProcessPriorityClass.High

            Dim Temp1 As Object

            Temp1 = frmCommunications.PollData("flshWrite", "flshWrite=")
            ResponceString = Temp1

            If InStr(Temp1, "Unknown Command/Key") Or Temp1 = "ERROR" Then
                MsgBox(Temp1, MsgBoxStyle.Critical, Temp1)
            End If


        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try


    End Sub
End Module
