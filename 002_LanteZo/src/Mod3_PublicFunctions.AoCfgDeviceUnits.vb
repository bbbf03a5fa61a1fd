' Converts an analog output range label, as shown to users, into a device unit code, for example
' "0-10VDC" becomes "V0to10".
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports System.Management
Imports DirectShowLib

Partial Module Mod3_PublicFunctions

#Region " Private Function -- Change to AOCfg Device Units "

    Private Function changeToAOCfgDeviceUnits(ByVal unit As String) As String

        Select Case unit
            Case "0-20mA"
                Return "I0to20"
            Case "4-20mA"
                Return "I4to20"
            Case "0-5VDC"
                Return "V0to5"
            Case "1-5VDC"
                Return "V1to5"
            Case "0-10VDC"
                Return "V0to10"
            Case "2-10VDC"
                Return "V2to10"
            ' Any label not listed here returns Nothing rather than a code, so callers must check
            ' for Nothing before using the result.
            Case Else
                Return Nothing
        End Select

    End Function

#End Region

End Module
