' Turns raw setting values into the display text the print form shows: numeric analog-input type
' codes, enable flags and output signal range codes. Each function reads only its argument and
' returns a string, and none touches form state, so they can be called in any order.
Partial Public Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Codes 1 through 6 map to sensor type names; any other value, such as 0 or 7, falls to "UKN".
    ''' </summary>
    Friend Function convertAiType(ByVal type)
        Select Case type
            Case 1
                Return "Voltage"
            Case 2
                Return "Amperage"
            Case 3
                Return "Low Resistive"
            Case 4
                Return "Thermistor"
            Case 5
                Return "Raw"
            Case 6
                Return "High Resistive"
            Case Else
                Return "UKN"
        End Select
    End Function

    ''' <summary>
    ''' Only a value equal to "1" gives "Enabled"; "0", an empty string or any other value gives
    ''' "Disabled".
    ''' </summary>
    Public Function TestIfEnabled(ByVal TestString) As String

        If TestString = "1" Then
            TestIfEnabled = "Enabled"
        Else
            TestIfEnabled = "Disabled"
        End If
    End Function

    Private Sub lblSPSensor1_2CalLowHz_Click(sender As Object, e As EventArgs) Handles lblSPSensor1_2CalLowHz.Click

    End Sub

    Private Sub lblSPAo1SignalType_Click(sender As Object, e As EventArgs) Handles lblSPAo1SignalType.Click

    End Sub

    ''' <summary>
    ''' A range code such as "I4to20" becomes "4-20mA". With no Case Else, a code not listed leaves
    ''' the result unassigned, so the function returns Nothing.
    ''' </summary>
    Friend Function outputUnitsConvert(orig)
        Select Case orig
            Case "I0to20"
                outputUnitsConvert = "0-20mA"
            Case "I4to20"
                outputUnitsConvert = "4-20mA"
            Case "V0to5"
                outputUnitsConvert = "0-5VDC"
            Case "V1to5"
                outputUnitsConvert = "1-5VDC"
            Case "V0to10"
                outputUnitsConvert = "0-10VDC"
            Case "V2to10"
                outputUnitsConvert = "2-10VDC"
        End Select
    End Function

    Private Sub lblFHDi1EnableDisable_Click(sender As Object, e As EventArgs) Handles lblFHDi1EnableDisable.Click

    End Sub
End Class
