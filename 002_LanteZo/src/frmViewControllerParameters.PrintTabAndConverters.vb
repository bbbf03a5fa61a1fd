' Prints the controller parameter form and turns numeric analog-output and volume-unit codes into
' display text. PrintTab stamps the form with the print time and asks for a printer through the
' print dialog. It then hides the menu strip and prints the client area either once or once per
' tab, and restores the menu afterwards. When all tabs are printed, AVC5_avSet1_Mode picks between
' the FH tab control and the setpoint tab control. The two converters are separate lookups that
' map a code to a fixed label.
Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    Public WithEvents TabFHAdjustment As TabPage

    Private Sub PrintTab()

        ' The stamp is set before the dialog opens, so the stamp stays visible and FormPrinted
        ' stays True even if the user cancels.
        lblDateTimeStamp.Text = "Printed: " & Now()
        lblDateTimeStamp.Visible = True
        FormPrinted = True

        'Print entire module parameter list

        DialogResult = PrintDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' Hidden so the menu does not appear in the printed image; it is shown again only on
            ' the OK path.
            MenuStrip.Visible = False


            PrintDialog1.PrintToFile = False
            ' Copies the chosen printer's settings, then zeroes the top, right and left margins;
            ' the bottom margin keeps its value.
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            ' When PrintAllTabs is False, only the tab currently in view is printed, as one image
            ' of the client area.
            If PrintAllTabs = False Then

                PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

            Else

                ' Val reads the leading number of the string: "3" gives 3 and takes the FH branch,
                ' while "2", or text with no leading digits (which gives 0), takes the setpoint
                ' branch.
                If Val(AVC5_avSet1_Mode) >= 3 Then ' full flow 
                    'print all tabs in the tab control not just the one tab in view

                    tcControllerFHParameters.SelectedTab = TabFHAdjustment
                    ' Each tab is selected and then printed as its own client-area image; DoEvents
                    ' lets pending window messages, such as the repaint of the newly selected tab,
                    ' run before the next tab is selected.
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHCalibration
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHConfiguration
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHInformation
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHCommissioningPage
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHAlarms
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHInputs
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerFHParameters.SelectedTab = TabFHOutputs
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    ' After this sequence the FH tab control is left showing TabFHOutputs.
                    Application.DoEvents()


                Else

                    ' The same eight-page sequence runs on the setpoint tab control, which is left
                    ' on TabOutputs at the end.
                    tcControllerSetpointParameters.SelectedTab = TabAdjustment
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabCalibration
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabConfiguration
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabInformation
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabCommissioningPage
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabAlarms
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabInputs
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                    tcControllerSetpointParameters.SelectedTab = TabOutputs
                    PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    Application.DoEvents()

                End If

            End If

            MenuStrip.Visible = True


        End If


    End Sub

    ''' <summary>
    ''' The string code is converted to a number for each Case comparison, so "3" yields "SASH
    ''' %OPEN". An unlisted number such as "7" falls through to the empty default, and a non-numeric
    ''' string raises a cast exception.
    ''' </summary>
    Private Function AoCfgModeConverter(ByVal aoCfgMode As String) As String

        Dim aoCfgString As String = ""

        Select Case aoCfgMode

            Case 0
                aoCfgString = "OFF"
            Case 1
                aoCfgString = "MEASURED VOL."
            Case 2
                aoCfgString = "FACE VELOCITY"
            Case 3
                aoCfgString = "SASH %OPEN"
            Case 4
                aoCfgString = "VALVE %OPEN"
            Case 5
                aoCfgString = "ACCUNET"

        End Select

        Return aoCfgString

    End Function

    ''' <summary>
    ''' Works like AoCfgModeConverter: "4" yields "LPS", and any code outside 0 to 5 returns the
    ''' empty string through the empty Case Else.
    ''' </summary>
    Private Function VolUnitConverter(ByVal unitMode As String) As String

        Dim unitString As String = ""

        Select Case unitMode
            Case 0
                unitString = "CFM"
            Case 1
                unitString = "CMS"
            Case 2
                unitString = "CMM"
            Case 3
                unitString = "CMH"
            Case 4
                unitString = "LPS"
            Case 5
                unitString = "LPM"
            Case Else

        End Select

        Return unitString

    End Function

End Class
