' Turns raw configuration codes into readable text for the print form. Each converter maps one
' value on its own, with no shared state, so they can be called in any order. Numeric analog input
' types become names, a "1" flag becomes Enabled or Disabled, and output range codes become unit
' labels.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frmAVCPrint
    Inherits Form

    ''' <summary>
    ''' The parameter is untyped, so any code outside 1 to 6 falls through to Case Else and prints
    ''' as "UKN".
    ''' </summary>
    Friend Function convertAiType(ByVal type) As Object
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

    Public Function TestIfEnabled(TestString) As String
        ' Only a value equal to "1" counts as enabled; every other value, "0" included, gives
        ' "Disabled".
        If TestString = "1" Then
            TestIfEnabled = "Enabled"
        Else
            TestIfEnabled = "Disabled"
        End If
    End Function

    Private Sub lblSPSensor1_2CalLowHz_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub lblSPAo1SignalType_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' There is no Case Else, so an unlisted code leaves the Object result at Nothing. A listed
    ''' code such as "V1to5" returns "1-5VDC".
    ''' </summary>
    Friend Function outputUnitsConvert(ByVal orig) As Object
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

    ''' <summary>
    ''' The Handles clause connects this to the label's Click event, but the body is empty, so
    ''' clicking the label changes nothing.
    ''' </summary>
    Private Sub lblFHDi1EnableDisable_Click(sender As Object, e As EventArgs) Handles lblFHDi1EnableDisable.Click

    End Sub
End Class
