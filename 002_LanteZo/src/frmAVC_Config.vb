''' <summary>
''' Builds a plain-text report of the device's configuration in txtAVCConfig whenever the form is
''' activated, turning numeric mode codes into readable labels, and prints that report over as many
''' pages as it needs. The report is rebuilt from the current variable values on each activation, so
''' it shows whatever they hold at that moment. Printing starts from the Print menu item, which
''' copies the report into StringToPrint and calls PrintDocument1.Print. The PrintPage handler then
''' draws what fits on each page and cuts that part off StringToPrint until nothing is left.
''' StringToPrint is the state the print menu handler and the page handler share, and it must be
''' filled before Print is called.
''' </summary>
Public Class frmAVC_Config
    ''' <summary>
    ''' Runs on every activation, not just the first, so returning to the form refreshes the report
    ''' with current values.
    ''' </summary>
    Private Sub frmAVCconfig_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        'AVC Config file contents
        txtAVCConfig.Text = ""
        ' Each label is padded with dots to the same length, so the values start in the same
        ' character column and the layout stays readable when printed.
        txtAVCConfig.Text &= "---------- AVC Description Data ----------" & vbNewLine & vbNewLine
        txtAVCConfig.Text &= "MODEL .......................................... " & DevModelString & vbNewLine
        txtAVCConfig.Text &= "TAG ............................................ " & DevTagString & vbNewLine

        'bottleneck for new develop has not happened.
        If Val(ElecSerialNumber) > -1 Then
            txtAVCConfig.Text &= "DATE OF MANUFACTURE ............................ " & UnixTimestampToDateTime(DevMfrDate) & vbNewLine
        Else
            txtAVCConfig.Text &= "DATE OF MANUFACTURE ............................ " & DateString & vbNewLine
        End If

        txtAVCConfig.Text &= "ESN ............................................ " & ElecSerialNumber & vbNewLine
        txtAVCConfig.Text &= "VER ............................................ " & TransmitterVersion & vbNewLine
        txtAVCConfig.Text &= "AVC FULL SCALE RANGE ........................... " & AVC5_aoScale1FullScaleOutput & vbNewLine

        ' There is no Case Else, so a mode outside 0 to 2 adds no setpoint-source line at all. The
        ' same holds for the signal type (1 to 5) and units (0 to 5) selects further down.
        Select Case AVC5_avSet1_Mode
            Case 0
                txtAVCConfig.Text &= "AIRFLOW SETPOINT SOURCE ........................ Analog Input" & vbNewLine
            Case 1
                txtAVCConfig.Text &= "AIRFLOW SETPOINT SOURCE ........................ Digital Input" & vbNewLine
            Case 2
                txtAVCConfig.Text &= "AIRFLOW SETPOINT SOURCE ........................ BACnet" & vbNewLine
        End Select


        ' Two blank lines close one section before the next heading, and that heading is followed
        ' by another blank line.
        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- AIFRLOW SETPOINT SOURCE ANALOG INPUT ----------" & vbNewLine & vbNewLine

        Select Case AVC5_aiScale1_Type
            Case 1
                txtAVCConfig.Text &= "Signal Type .................................... Voltage" & vbNewLine
            Case 2
                txtAVCConfig.Text &= "Signal Type .................................... Current" & vbNewLine
            Case 3
                txtAVCConfig.Text &= "Signal Type .................................... Resitive" & vbNewLine
            Case 4
                txtAVCConfig.Text &= "Signal Type .................................... Thermistor" & vbNewLine
            Case 5
                txtAVCConfig.Text &= "Signal Type .................................... Raw" & vbNewLine
        End Select

        txtAVCConfig.Text &= "Signal Min ..................................... " & AVC5_aiScale1_SecondaryCal1x & vbNewLine
        txtAVCConfig.Text &= "Airflow ........................................ " & AVC5_aiScale1_SecondaryCal1y & vbNewLine
        txtAVCConfig.Text &= "Signal Max ..................................... " & AVC5_aiScale1_SecondaryCal2x & vbNewLine
        txtAVCConfig.Text &= "Airflow Max .................................... " & AVC5_aiScale1_SecondaryCal2y & vbNewLine
        txtAVCConfig.Text &= "Setpoint Clamp Min ............................. " & AVC5_aiScale1_MinInput & vbNewLine
        txtAVCConfig.Text &= "Setpoint Clamp Max ............................. " & AVC5_aiScale1_MaxInput & vbNewLine

        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- AIFRLOW SETPOINT SOURCE DRY CONTACT ----------" & vbNewLine & vbNewLine
        ' The dry-contact rows list the four input-state combinations, each showing a different
        ' cavSet value. The numbering of those values does not follow the row order (4, 2, 3, 1),
        ' so keep each value paired with its contact state when editing.
        txtAVCConfig.Text &= "DI-1 Open,   DI-2 Open ......................... " & AVC5_cavSet4 & vbNewLine
        txtAVCConfig.Text &= "DI-1 Open,   DI-2 Closed ....................... " & AVC5_cavSet2 & vbNewLine
        txtAVCConfig.Text &= "DI-1 Closed, DI-2 Open ......................... " & AVC5_cavSet3 & vbNewLine
        txtAVCConfig.Text &= "DI-1 Closed, DI-2 Closed ....................... " & AVC5_cavSet1 & vbNewLine

        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- AIFRLOW SETPOINT SOURCE BACNET ----------" & vbNewLine & vbNewLine
        txtAVCConfig.Text += "MAC Address .................................... " & macAddress & vbNewLine
        txtAVCConfig.Text &= "Data Rate ...................................... " & BACnetSpeed & vbNewLine

        Select Case flUnitsBacnet
            Case 0
                txtAVCConfig.Text &= "Airflow Vol. Units ............................. CFM" & vbNewLine
            Case 1
                txtAVCConfig.Text &= "Airflow Vol. Units ............................. CMS" & vbNewLine
            Case 2
                txtAVCConfig.Text &= "Airflow Vol. Units ............................. CMM" & vbNewLine
            Case 3
                txtAVCConfig.Text &= "Airflow Vol. Units ............................. CMH" & vbNewLine
            Case 4
                txtAVCConfig.Text &= "Airflow Vol. Units ............................. LPS" & vbNewLine
            Case 5
                txtAVCConfig.Text &= "Airflow Vol. Units ............................. LPM" & vbNewLine
        End Select

        txtAVCConfig.Text &= "Default Setpoint ............................... " & AVC5_flSafeSet_bacNETDefaultStpt & vbNewLine

        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- CONTROLLER PARAMETERS ----------" & vbNewLine & vbNewLine
        txtAVCConfig.Text &= "Setpoint Offset ................................ " & AVC5_cfmBiasSetValue & vbNewLine
        txtAVCConfig.Text &= "Control Gain (P) ............................... " & AVC5_flPid_P & vbNewLine
        txtAVCConfig.Text &= "Control Output Upper Limit ..................... " & AVC5_actLimit_hi & vbNewLine
        txtAVCConfig.Text &= "Control % Deadband ............................. " & AVC5_flPid_DeadBand & vbNewLine
        txtAVCConfig.Text &= "Control Integral (I) ........................... " & AVC5_flPid_I & vbNewLine
        txtAVCConfig.Text &= "Control Output Lower Limit ..................... " & AVC5_actLimit_lo & vbNewLine
        txtAVCConfig.Text &= "Setpoint for Closing Valve 100% ................ " & AVC5_flPid_MinFlow & vbNewLine
        txtAVCConfig.Text &= "D-Tune ......................................... " & "????" & vbNewLine

        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- ANALOG OUTPUT SIGNAL ----------" & vbNewLine & vbNewLine
        txtAVCConfig.Text &= "Signal Configuration ........................... " & AVC5_AoCfg1 & vbNewLine
        ' Shows the same full-scale output value already listed in the description section.
        txtAVCConfig.Text &= "Output Full Scale .............................. " & AVC5_aoScale1FullScaleOutput & vbNewLine

        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- MEASUREMENT PARAMETERS ----------" & vbNewLine & vbNewLine
        txtAVCConfig.Text &= "Sensor-1 On > (Hz) ............................. " & lfecOn1 & vbNewLine
        txtAVCConfig.Text &= "Sensor-1 Off < (Hz) ............................ " & lfecOff1 & vbNewLine
        txtAVCConfig.Text &= "Sensor-1 & 2 Valve Full Scale .................. " & maxCfm1_2 & vbNewLine
        txtAVCConfig.Text &= "Sensor-2 On > (Hz) ............................. " & lfecOn2 & vbNewLine
        txtAVCConfig.Text &= "Sensor-2 Off < (Hz) ............................ " & lfecOff2 & vbNewLine
        txtAVCConfig.Text &= "Sensor-3 On > (Hz) ............................. " & lfecOn3 & vbNewLine
        txtAVCConfig.Text &= "Sensor-3 Off < (Hz) ............................ " & lfecOff3 & vbNewLine
        txtAVCConfig.Text &= "Sensor-3 & 4 Valve Full Scale .................. " & maxCfm3_4 & vbNewLine
        txtAVCConfig.Text &= "Sensor-4 On > (Hz) ............................. " & lfecOn4 & vbNewLine
        txtAVCConfig.Text &= "Sensor-4 Off < (Hz) ............................ " & lfecOff4 & vbNewLine

        txtAVCConfig.Text &= vbNewLine & vbNewLine
        txtAVCConfig.Text &= "---------- CALIBRATION CONSTANTS ----------" & vbNewLine & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 1 & 2 CFM Calibration Point Low .... " & CfmCal0Ch1_2LowCfm & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 1 & 2 CFM Calibration Point High ... " & CfmCal0Ch1_2HighCfm & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 1 & 2 Hz Calibration Point Low ..... " & CfmCal0Ch1_2LowHz & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 1 & 2 Hz Calibration Point High .... " & CfmCal0Ch1_2HighHz & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 1 & 2 LFEC % ....................... " & Hi_LoCutoffRatio1_2 & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 1 & 2 Equal % Cal. Adj. ............ " & adjCfm0 & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 3 & 4 CFM Calibration Point Low .... " & CfmCal1Ch3_4LowCfm & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 3 & 4 CFM Calibration Point High ... " & CfmCal1Ch3_4HighCfm & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 3 & 4 Hz Calibration Point Low ..... " & CfmCal1Ch3_4LowHz & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 3 & 4 Hz Calibration Point High .... " & CfmCal1Ch3_4HighHz & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 3 & 4 LFEC % ....................... " & Hi_LoCutoffRatio3_4 & vbNewLine
        txtAVCConfig.Text &= "Sensor Pair 3 & 4 Equal % Cal. Adj. ............ " & adjCfm1 & vbNewLine


    End Sub

    ''' <summary>
    ''' Called once per printed page. It measures how much of the remaining text fits inside the
    ''' margins, draws that slice, and removes it from StringToPrint. HasMorePages tells
    ''' PrintDocument whether to call this handler again.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Make the RectangleF for printing.
        Dim stringformat As New StringFormat()
        ' Uses the textbox's font, so the printout uses the same font and line spacing as the
        ' on-screen report.
        Dim font As Font = txtAVCConfig.Font
        Dim rect_printing As New RectangleF(
            e.MarginBounds.Left, e.MarginBounds.Top,
            e.MarginBounds.Width, e.MarginBounds.Height)

        ' Figure out how many characters we
        ' can fit in the RectangleF.
        Dim size_printing As New SizeF(
            e.MarginBounds.Width,
            e.MarginBounds.Height - font.GetHeight(e.Graphics))
        ' Word trimming makes the measured cut-off fall at a word boundary, so the next page
        ' starts at the beginning of a word rather than in the middle of one.
        stringformat.Trimming = StringTrimming.Word

        Dim numChars, numLines As Integer
        ' MeasureString returns through numChars how many characters of the remaining text fit,
        ' and that count decides where this page ends.
        e.Graphics.MeasureString(StringToPrint, font, size_printing,
            stringformat, numChars, numLines)

        Dim page_text As String = StringToPrint.Substring(0, numChars)

        ' Print the page's text.
        e.Graphics.DrawString(page_text, font, Brushes.Black,
            rect_printing, stringformat)
        ' The format object is disposed only after DrawString has used it for this page.
        stringformat.Dispose()

        ' See if there is more.
        If numChars < StringToPrint.Length Then
            ' Keeps only the text not yet printed for the next call. For example, with 5000
            ' characters left and 3200 fitting, this page draws 3200 characters, 1800 remain and
            ' HasMorePages is True. If those 1800 all fit on the next call, HasMorePages becomes
            ' False and printing stops.
            StringToPrint = StringToPrint.Substring(numChars)
            e.HasMorePages = True
        Else
            ' Nothing is left to print, so PrintDocument ends the job after this page.
            e.HasMorePages = False
        End If
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PageSetupToolStripMenuItem.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        ' The page handler shortens StringToPrint as it prints, so it is reloaded from the textbox
        ' before every print job. Without this, a second print would start from leftover or empty
        ' text.
        StringToPrint = txtAVCConfig.Text
        PrintDocument1.Print()
    End Sub

    Private PrintString As String
    ''' <summary>
    ''' Holds the part of the report not yet printed. It starts as the full textbox text and shrinks
    ''' by one page's worth on each PrintPage call.
    ''' </summary>
    Private StringToPrint As String

    Private Sub frmAVCconfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form at the position returned by GetRelativePosition when it first loads,
        ' before any activation fills in the report.
        Location = GetRelativePosition()
    End Sub
End Class
