Module Mod6_UnitConvert
    'ver 8.1.0.23 2/25/14 new format for decimal point
    '10/1/13 added FPM to MPM and MPS conversions, initialized Ui Units to CFM


    'used to convert from internal units (CFM) to display units LPS or CMH, etc
	Public UiUnits
	Public UiDisplayPrecision As String = "#0."
    Public UiDisplayPrecisionIndex As Integer 
    Public UiUnitsText As String = "CFM"
	''' <summary>
	''' UiVelUnits selects the velocity unit: 0 FPM, 1 MPM, 2 MPS.
	''' </summary>
	Public UiVelUnits
	Public UiVelDisplayPrecision As String = "#0."
    Public UiVelDisplayPrecisionIndex As Integer 
    Public UiVelUnitsText As String = "FPM"
    Private CalcValue

    ''' <summary>
    ''' Each pair is reciprocal, so a round trip returns the input apart from Format rounding, e.g.
    ''' 100 CFM / 0.589 = 169.8 CMH, and 169.8 * 0.589 = 100 CFM.
    ''' </summary>
    Private Const Cms2Cfm As Double = 2119 'cubic meters/second to cubic ft/minute
    Private Const Cfm2Cms As Double = (1 / 2119) '.0004719  cubic ft/minute to cubic meters/sec
    Private Const Cmm2Cfm As Double = 35.32 ' cubic meters/min to cubic ft/min
    Private Const Cfm2Cmm As Double = 1 / 35.32  ' ft^3 /minute to m^3 /minute
    Private Const Cmh2Cfm As Double = 0.589 'cubic meters/hour to cubic feet/min
    Private Const Cfm2Cmh As Double = 1 / 0.589
    Private Const Lpm2Cfm As Double = 0.0353 'liters/minute to cubic feet/minute convert
    Private Const Cfm2Lpm As Double = 1 / 0.0353
    Private Const Lps2Cfm As Double = 2.119 'liters/second to cubic feet /minute convert
    Private Const Cfm2Lps As Double = 1 / 2.119
    Private Const Fpm2Mpm = 0.3048 ' Feet per minute to Meters per minute
    Private Const Mpm2Fpm = 1 / 0.3048
    Private Const Fpm2Mps = 0.00508 ' Feet per minute to Meters per second
    Private Const Mps2Fpm = 1 / 0.00508
    Private Const In2Cm As Double = 2.54 'convert inches to cm
    Private Const Cm2In = 1 / 2.54 'convert cm to in

    ''' <summary>
    ''' Val reads only a leading number with '.' as the decimal point, so blank or non-numeric input
    ''' becomes 0. Formatted branches return a String, the others a Double.
    ''' </summary>
    Function ConvertCfmToUiUnits(ByVal Xu)
        Select Case UiUnits
            Case 0 ' CFM
				If UiDisplayPrecisionIndex = 0 Then
					CalcValue = Format(Val(Xu), "0")
				Else
					CalcValue = Format(Val(Xu), "#" & UiDisplayPrecision)
				End If

			Case 1' convert CFM to CMS
				If UiDisplayPrecisionIndex = 0 Then
					CalcValue = Val(Xu) * Cfm2Cms
				else
					CalcValue = Format(Val(Xu) * Cfm2Cms, "#" & UiDisplayPrecision)
                End If
			Case 2' convert  CFM to CMM
				If UiDisplayPrecisionIndex = 0 Then
					CalcValue = Val(Xu) * Cfm2Cmm
				Else
					CalcValue = Format(Val(Xu) * Cfm2Cmm, "#" & UiDisplayPrecision)
				End If
			Case 3' convert CFM to CMH
				If UiDisplayPrecisionIndex = 0 Then
					CalcValue = Val(Xu) * Cfm2Cmh
				Else
					CalcValue = Format(Val(Xu) * Cfm2Cmh, "#" & UiDisplayPrecision)
                End If
            Case 4' convert CFM to LPS
				If UiDisplayPrecisionIndex = 0 Then
					' LPS ignores UiDisplayPrecision: two decimals at index 0, three otherwise,
					' e.g. 100 CFM / 2.119 = "47.19".
					CalcValue = Format(Val(Xu) * Cfm2Lps, "#0.00")
				Else
					CalcValue = Format(Val(Xu) * Cfm2Lps, "#0.000")
                End If

			Case 5' convert CFM to LPM
				If UiDisplayPrecisionIndex = 0 Then
					CalcValue = Val(Xu) * Cfm2Lpm
				Else
					CalcValue =  Format(Val(Xu) * Cfm2Lpm, "#"& UiDisplayPrecision)
                End If
            Case Else
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID UiUnits = " & UiUnits, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "OOPS! Something went wrong")
        End Select

        Return CalcValue
    End Function

    Function ConvertUiUnitsToCfm(ByVal XCfm)
        Select Case UiUnits
            Case 0 ' CFM
                CalcValue = Val(XCfm)
            Case 1' convert UI units CMS to CFM
                CalcValue = Val(XCfm) * Cms2Cfm
            Case 2' convert UI units CMM to CFM
                CalcValue = Val(XCfm) * Cmm2Cfm
            Case 3' convert UI units CMH  to CFM
                CalcValue = Val(XCfm) * Cmh2Cfm
            Case 4' convert UI units LPS  to CFM
                CalcValue = Val(XCfm) * Lps2Cfm
            Case 5' convert UI units LPM  to CFM
                CalcValue = Val(XCfm) * Lpm2Cfm
            Case Else
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID UiUnits = " & UiUnits, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "OOPS! Something went wrong")
        End Select
        Return CalcValue
    End Function


    Function ConvertFpmToUiVelUnits(ByVal Xu)
        Select Case UiVelUnits
            Case 0 ' FPM
                If UiVelDisplayPrecisionIndex = 0 Then
					CalcValue = Format(Val(Xu), "0")
                Else
                    CalcValue = Format(Val(Xu), UiVelDisplayPrecision)
                End If

            Case 1' convert FPM to MPM
                If UiVelDisplayPrecisionIndex = 0 Then
                    ' At index 0, MPM and MPS show one decimal; otherwise UiVelDisplayPrecision is
                    ' the whole pattern, with no "#" prefix. Example: 1000 FPM * 0.00508 = "5.1"
                    ' MPS.
                    CalcValue = Format(Val(Xu) * Fpm2Mpm, "0.0")
                else
                    CalcValue = Format(Val(Xu) * Fpm2Mpm, UiVelDisplayPrecision)
                End If
            Case 2' convert  FPM to MPS
                If UiVelDisplayPrecisionIndex = 0 Then
                    CalcValue = Format(Val(Xu) * Fpm2Mps, "0.0")
                Else
                    CalcValue = Format(Val(Xu) * Fpm2Mps, UiVelDisplayPrecision)
                End If
            Case Else
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID UiVelUnits = " & UiVelUnits, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "OOPS! Something went wrong")
        End Select

        Return CalcValue
    End Function

    ''' <summary>
    ''' Always rounds to whole FPM and returns a String, e.g. 5.08 MPS / 0.00508 = "1000".
    ''' </summary>
    Function ConvertUiVelUnitsToFpm(ByVal XCfm)
        Select Case UiVelUnits
            Case 0 ' FPM
                CalcValue = Format(Val(XCfm), "0")
            Case 1' convert UI units MPM to FPM
                CalcValue = Format(Val(XCfm) * Mpm2Fpm, "0")
            Case 2' convert UI units MPS to FPM
                CalcValue = Format(Val(XCfm) * Mps2Fpm, "0")
            Case Else
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID UiVelUnits = " & UiVelUnits, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "OOPS! Something went wrong")
        End Select
        Return CalcValue
    End Function

    ''' <summary>
    ''' Duct sizes follow the airflow unit, so any non-CFM unit switches to centimetres, e.g. 12 in
    ''' * 2.54 = 30.48 cm. This also sets DuctSizeUnits and DuctAreaUnits, so call it before showing
    ''' those labels.
    ''' </summary>
    Function ConvertInToUi(ByVal Xin)
        If UiUnits = 0 Then
            CalcValue = Xin
            DuctSizeUnits = "In."
            DuctAreaUnits = "Sq. Feet"
        Else
            CalcValue = Xin * In2Cm
            DuctSizeUnits = "Cm."
            DuctAreaUnits = "Sq. Meter"
        End If
        Return CalcValue
    End Function

    ''' <summary>
    ''' Unlike the flow converters it does not apply Val, and at UiUnits 0 it returns the input
    ''' unchanged.
    ''' </summary>
    Function ConvertUiToIn(ByVal Xcm)
        If UiUnits = 0 Then
            CalcValue = Xcm
        Else
            CalcValue = Xcm * Cm2In
        End If
        Return CalcValue
    End Function

End Module
