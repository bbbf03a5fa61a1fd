' Keeps two side-by-side sets of tab controls, the AVC5 set and the AVC6 set, in step, and handles
' this form's load, save, tooltip and menu commands. When My.Settings.SyncPages is Checked, a
' click on a tab control selects the page at the same index on the other side, and vertical
' scrolling of a paired page copies its offset to its partner. Pairing is purely by index, so both
' sides must hold their pages in the same order. Every print command follows one sequence: disable
' the form, show PrintDialog1, copy its settings into PrintForm1 with zeroed margins, show an
' owned frmAVCPrint, select a page on it by name, print, reset, dispose, then re-enable and
' activate this form.
Imports System.IO

Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to their Click and Scroll events.
    ''' </summary>
    Friend WithEvents tcAVC5 As System.Windows.Forms.TabControl
    Friend WithEvents tcAVC5_aiScale As System.Windows.Forms.TabControl
    Friend WithEvents tcAVC5_AnalogOut As System.Windows.Forms.TabControl
    Friend WithEvents tcAVC5_Alarms As System.Windows.Forms.TabControl
    Friend WithEvents tpAVC5_vavCfg2 As System.Windows.Forms.TabPage

#Region "Variable, Array, and Tooltip Definitions"
    ''' <summary>
    ''' One ToolTip instance serves every hover handler in this form. Each SetToolTip call replaces
    ''' the text for that one control, so hovering again simply sets the same text again.
    ''' </summary>
    Dim tip As New ToolTip
    'Whether parseAVCModelNumber shows the actuator type and model option boxes (their Visible also reads False on a tab not shown)
    Friend AVC6ModelOptionsShown As Boolean = True

    'Tool Tip for tcAVC6_aiScale
    Dim aiScaleToolTipText = "Analog Input Types:" & Chr(13) & Chr(10) & " 1: Voltage" & Chr(13) & Chr(10) & " 2: Amperage" & Chr(13) & Chr(10) & " 3: Low Resistive" & Chr(13) & Chr(10) & " 4: Thermistor" & Chr(13) & Chr(10) & " 5: Raw" & Chr(13) & Chr(10) & " 6: High Resistive"
#End Region

#Region "Form Loading"
    ''' <summary>
    ''' enableBoxes(Me) runs before anything else on load.
    ''' </summary>
    Private Sub frmAVCConverter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        enableBoxes(Me)

        'Resize form if screen is too small
        If Screen.PrimaryScreen.WorkingArea.Height < Height Then
            ' Only the height is clamped and the width is kept. For example, a 1200-pixel-tall
            ' form on a screen with a 1040-pixel working area becomes Width by 1040.
            Me.Size = New Point(Me.Width, Screen.PrimaryScreen.WorkingArea.Height)
        End If

        ' Double buffering paints each frame off-screen first, which reduces flicker while the
        ' many tab pages redraw.
        Me.DoubleBuffered = True
        ' Both settings are stored as CheckState values and restored directly into the boxes. The
        ' sync handlers below read My.Settings.SyncPages itself, not cbSyncPages.
        cbSyncPages.CheckState = My.Settings.SyncPages
        cbEncryptOutputFile.CheckState = My.Settings.EncryptOutputFile
    End Sub
#End Region

#Region "TabControl Link"
    ''' <summary>
    ''' Calls Show on the matching AVC6 page. Unlike the other handlers in this region, it does not
    ''' look at SyncPages.
    ''' </summary>
    Private Sub tpAVC5_ID_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tpAVC5_ID.Click
        tpAVC6_ID.Show()
    End Sub

    ''' <summary>
    ''' First syncs the outer page, then copies the nested selection for outer indexes 1, 2, 4, 7
    ''' and 15. For example, clicking outer page 2 selects tcAVC6 page 2, and tcAVC6_AnalogOut is
    ''' set to whatever index tcAVC5_AnalogOut has. At any other index, only the outer page is
    ''' synced.
    ''' </summary>
    Private Sub tcAVC5_Click(sender As Object, e As EventArgs) Handles tcAVC5.Click
        'Sync tabs together if sync button is enabled
        If My.Settings.SyncPages = CheckState.Checked Then
            ' TabPages.Item(index) throws ArgumentOutOfRangeException if tcAVC6 has fewer pages
            ' than tcAVC5's selected index requires.
            tcAVC6.SelectedTab = tcAVC6.TabPages.Item(tcAVC5.SelectedIndex)
            Select Case tcAVC5.SelectedIndex

                Case Is = 1
                    tcAVC6_aiScale.SelectedTab = tcAVC6_aiScale.TabPages.Item(tcAVC5_aiScale.SelectedIndex)
                Case Is = 2
                    tcAVC6_AnalogOut.SelectedTab = tcAVC6_AnalogOut.TabPages.Item(tcAVC5_AnalogOut.SelectedIndex)
                Case Is = 4
                    tcAVC6_Alarms.SelectedTab = tcAVC6_Alarms.TabPages.Item(tcAVC5_Alarms.SelectedIndex)
                Case Is = 7
                    tcAVC6_CFM.SelectedTab = tcAVC6_CFM.TabPages.Item(tcAVC5_CFM.SelectedIndex)
                Case Is = 15
                    tcAVC6_HoodStateTable.SelectedTab = tcAVC6_HoodStateTable.TabPages.Item(tcAVC5_HoodStateTable.SelectedIndex)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Mirror of tcAVC5_Click, running from the AVC6 side to the AVC5 side, with the same
    ''' index-to-nested-control mapping.
    ''' </summary>
    Private Sub tcAVC6_Click(sender As Object, e As EventArgs) Handles tcAVC6.Click
        'Sync tabs together if sync button is enabled
        If My.Settings.SyncPages = CheckState.Checked Then
            ' Setting SelectedTab in code raises SelectedIndexChanged, not Click. Because these
            ' handlers use Click, one side's handler does not fire the other's back in a loop.
            tcAVC5.SelectedTab = tcAVC5.TabPages.Item(tcAVC6.SelectedIndex)
            Select Case tcAVC6.SelectedIndex
                Case Is = 1
                    tcAVC5_aiScale.SelectedTab = tcAVC5_aiScale.TabPages.Item(tcAVC6_aiScale.SelectedIndex)
                Case Is = 2
                    tcAVC5_AnalogOut.SelectedTab = tcAVC5_AnalogOut.TabPages.Item(tcAVC6_AnalogOut.SelectedIndex)
                Case Is = 4
                    tcAVC5_Alarms.SelectedTab = tcAVC5_Alarms.TabPages.Item(tcAVC6_Alarms.SelectedIndex)
                Case Is = 7
                    tcAVC5_CFM.SelectedTab = tcAVC5_CFM.TabPages.Item(tcAVC6_CFM.SelectedIndex)
                Case Is = 15
                    tcAVC5_HoodStateTable.SelectedTab = tcAVC5_HoodStateTable.TabPages.Item(tcAVC6_HoodStateTable.SelectedIndex)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Each nested handler copies only one direction. The paired handler on the other side copies
    ''' the opposite direction.
    ''' </summary>
    Private Sub tcAVC6_aiScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC6_aiScale.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC5_aiScale.SelectedTab = tcAVC5_aiScale.TabPages.Item(tcAVC6_aiScale.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC6_Alarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC6_Alarms.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC5_Alarms.SelectedTab = tcAVC5_Alarms.TabPages.Item(tcAVC6_Alarms.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC6_AnalogOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC6_AnalogOut.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC5_AnalogOut.SelectedTab = tcAVC5_AnalogOut.TabPages.Item(tcAVC6_AnalogOut.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC6_CFM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC6_CFM.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC5_CFM.SelectedTab = tcAVC5_CFM.TabPages.Item(tcAVC6_CFM.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC6_HoodStateTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC6_HoodStateTable.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC5_HoodStateTable.SelectedTab = tcAVC5_HoodStateTable.TabPages.Item(tcAVC6_HoodStateTable.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' AVC5-to-AVC6 counterparts of the four nested handlers above. Each copies the inner selected
    ''' index across only while SyncPages is Checked.
    ''' </summary>
    Private Sub tcAVC5_aiScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC5_aiScale.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC6_aiScale.SelectedTab = tcAVC6_aiScale.TabPages.Item(tcAVC5_aiScale.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC5_Alarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC5_Alarms.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC6_Alarms.SelectedTab = tcAVC6_Alarms.TabPages.Item(tcAVC5_Alarms.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC5_AnalogOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC5_AnalogOut.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC6_AnalogOut.SelectedTab = tcAVC6_AnalogOut.TabPages.Item(tcAVC5_AnalogOut.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC5_CFM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC5_CFM.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC6_CFM.SelectedTab = tcAVC6_CFM.TabPages.Item(tcAVC5_CFM.SelectedIndex)
        End If
    End Sub

    Private Sub tcAVC5_HoodStateTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcAVC5_HoodStateTable.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcAVC6_HoodStateTable.SelectedTab = tcAVC6_HoodStateTable.TabPages.Item(tcAVC5_HoodStateTable.SelectedIndex)
        End If
    End Sub
#End Region

#Region "Options Buttons"

    ''' <summary>
    ''' Writes the box state into the setting on every change, including when the load handler
    ''' restores it. The value read back on the next load is therefore always the last state shown.
    ''' </summary>
    Private Sub cbEncryptOutputFile_CheckedChanged(sender As Object, e As EventArgs) Handles cbEncryptOutputFile.CheckedChanged
        My.Settings.EncryptOutputFile = cbEncryptOutputFile.CheckState
    End Sub

    ''' <summary>
    ''' Friend, so code outside this class can also call it.
    ''' </summary>
    Friend Sub btnCreateOutputFile_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateOutputFile.Click
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\Custom Configuration Files" 'sets the default directory for where the work order(s) is/are saved.
        SaveFileDialog1.Filter = "(*.avc6)|*.avc6" 'sets the default type for the file that will be saved.
        ' Drops the last four characters of UserFilePath, assumed to be its extension. For
        ' example, "Site1.avc" becomes "Site1". UserFilePath needs at least four characters, or
        ' Substring throws.
        SaveFileDialog1.FileName = UserFilePath.Substring(0, UserFilePath.Length - 4) 'sets the name of the file.
        ' Cancelling the dialog exits before anything is written.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub 'Opens the saveAs window.

        ' Any exception from AVCCreateConfigFile ends in one generic error box, and the exception
        ' details are not shown. The success message then does not appear.
        Try
            AVCCreateConfigFile()
        Catch exc As Exception
            MsgBox("An error occurred while saving the file. Please try again.", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End Try

        MsgBox("Configuration file updated successfully.")
    End Sub

#End Region

#Region "Scroll Link"
    ''' <summary>
    ''' Syncs vertical scrolling only; horizontal scroll events are ignored. The partner page takes
    ''' e.NewValue, the new scroll offset, as its Y, and keeps its own current X.
    ''' </summary>
    Private Sub tpAVC5_Flow_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC5_DisplayUnits.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC6_DisplayUnits.AutoScrollPosition = New Point(tpAVC6_DisplayUnits.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC5_vavCfg0_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC5_vavCfg0.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC6_vavCfg0.AutoScrollPosition = New Point(tpAVC6_vavCfg0.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC5_vavCfg1_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC5_vavCfg1.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC6_vavCfg1.AutoScrollPosition = New Point(tpAVC6_vavCfg1.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC5_vavCfg2_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC5_vavCfg2.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC6_vavCfg2.AutoScrollPosition = New Point(tpAVC6_vavCfg2.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC5_vavCfg3_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC5_vavCfg3.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC6_vavCfg3.AutoScrollPosition = New Point(tpAVC6_vavCfg3.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    ''' <summary>
    ''' AVC6-to-AVC5 mirrors of the five scroll handlers above, each pairing the page with the same
    ''' suffix.
    ''' </summary>
    Private Sub tpAVC6_Flow_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC6_DisplayUnits.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC5_DisplayUnits.AutoScrollPosition = New Point(tpAVC5_DisplayUnits.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC6_vavCfg0_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC6_vavCfg0.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC5_vavCfg0.AutoScrollPosition = New Point(tpAVC5_vavCfg0.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC6_vavCfg1_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC6_vavCfg1.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC5_vavCfg1.AutoScrollPosition = New Point(tpAVC5_vavCfg1.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC6_vavCfg2_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC6_vavCfg2.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC5_vavCfg2.AutoScrollPosition = New Point(tpAVC5_vavCfg2.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub

    Private Sub tpAVC6_vavCfg3_Scroll(sender As Object, e As ScrollEventArgs) Handles tpAVC6_vavCfg3.Scroll
        If My.Settings.SyncPages = CheckState.Checked AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then
            tpAVC5_vavCfg3.AutoScrollPosition = New Point(tpAVC5_vavCfg3.AutoScrollPosition.X, e.NewValue)
        End If
    End Sub
#End Region

#Region "Printing"

#End Region

#Region "Menu Strip"

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Sets the shared AnotherFile flag before Close, so the flag already holds True when the
    ''' form's closing runs.
    ''' </summary>
    Private Sub ConvertNewFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        'File Option - Reload Form
        AnotherFile = True
        Close()
    End Sub

    Private Sub TextBox1_MouseHover(sender As Object, e As EventArgs)
        'Attaches tooltip text to scvData Model Options label
        tip.SetToolTip(tbAVC6_ModelOptions, "Options are:" & Chr(13) & Chr(10) & " A: AccuNet" & Chr(13) & Chr(10) & " F: Flanges" & Chr(13) & Chr(10) & " I: Insulation" & Chr(13) & Chr(10) & " S: Tight Shut-off" & Chr(13) & Chr(10) & " W: Wireless Bluetooth")
    End Sub

    ''' <summary>
    ''' Same pattern as the convert command, but it sets the shared MainMenu flag before closing.
    ''' </summary>
    Private Sub MainMenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MainMenuToolStripMenuItem.Click
        MainMenu = True
        Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    ''' <summary>
    ''' Disabling the form first blocks clicks on it while the print dialog and preview are open.
    ''' The closing lines re-enable it whether or not the dialog returned OK.
    ''' </summary>
    Private Sub CurrentPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentPageToolStripMenuItem.Click
        Enabled = False
        DialogResult = PrintDialog1.ShowDialog()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' MenuStrip1 is hidden only while this print runs, and the last lines inside the If
            ' show it again.
            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Only the top, right and left margins are zeroed; the bottom margin keeps the value
            ' from the printer settings.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            ' The print form is owned by this form and shown before printing, because PrintForm1
            ' prints it from its displayed state.
            Dim avcPrint As New frmAVCPrint
            AddOwnedForm(avcPrint)
            avcPrint.Show()
            ' For outer pages that hold a nested tab control, the inner selected page is printed
            ' and names the document. For example, with tpAVC6_Alarms selected, the current alarms
            ' sub-page is printed. Any other outer page prints itself.
            Select Case tcAVC6.SelectedTab.Name
                Case "tpAVC6_AI"
                    avcPrint.SelectPage(tcAVC6_aiScale.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_aiScale.SelectedTab.Text
                Case "tpAVC6_AO"
                    avcPrint.SelectPage(tcAVC6_AnalogOut.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_AnalogOut.SelectedTab.Text
                Case "tpAVC6_Alarms"
                    avcPrint.SelectPage(tcAVC6_Alarms.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_Alarms.SelectedTab.Text
                Case "tpAVC6_CFM"
                    avcPrint.SelectPage(tcAVC6_CFM.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_CFM.SelectedTab.Text
                Case "tpAVC6_HoodStateTable"
                    avcPrint.SelectPage(tcAVC6_HoodStateTable.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_HoodStateTable.SelectedTab.Text
                Case Else
                    avcPrint.SelectPage(tcAVC6.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6.SelectedTab.Text
            End Select
            ' Combines the file path with the outer tab text. For example, "Site1.avc" and
            ' "Alarms" give "Site1.avc - Alarms".
            PrintForm1.PrintFileName = UserFilePath & " - " & tcAVC6.SelectedTab.Text
            ' Current-page and summary printing go to preview. The all-pages and selected-pages
            ' handlers set PrintToPrinter themselves.
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            PrintForm1.Print(avcPrint, 4)
            ' Disposed here because a form opened with Show is not disposed when this handler
            ' ends.
            avcPrint.Dispose()
            MenuStrip1.Visible = True
        End If
        Enabled = True
        Activate()
    End Sub

    ''' <summary>
    ''' Prints every AVC6 page straight to the printer, one print job per page. Each job carries its
    ''' own DocumentName.
    ''' </summary>
    Private Sub AllPagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllPagesToolStripMenuItem.Click
        Enabled = False
        DialogResult = PrintDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim avcPrint As New frmAVCPrint
            AddOwnedForm(avcPrint)
            avcPrint.Show()
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
            ' Walks the outer pages in tab order. If a page directly contains one of the nested
            ' tab controls, each of that control's inner pages is printed in place of the outer
            ' page. Controls.Contains checks direct children only.
            For Each tabKey As Windows.Forms.TabPage In tcAVC6.TabPages
                If tabKey.Controls.Contains(tcAVC6_aiScale) Then
                    For Each aiTab As Windows.Forms.TabPage In tcAVC6_aiScale.TabPages
                        avcPrint.SelectPage(aiTab.Name)
                        PrintForm1.DocumentName = aiTab.Text
                        PrintForm1.Print(avcPrint, 4)
                        ' resetVisibility undoes the previous SelectPage before the next page is
                        ' selected on the same frmAVCPrint instance.
                        avcPrint.resetVisibility()
                    Next
                ElseIf tabKey.Controls.Contains(tcAVC6_Alarms) Then
                    For Each alarmTab As Windows.Forms.TabPage In tcAVC6_Alarms.TabPages
                        avcPrint.SelectPage(alarmTab.Name)
                        PrintForm1.DocumentName = alarmTab.Text
                        PrintForm1.Print(avcPrint, 4)
                        avcPrint.resetVisibility()
                    Next
                ElseIf tabKey.Controls.Contains(tcAVC6_AnalogOut) Then
                    For Each aoTab As Windows.Forms.TabPage In tcAVC6_AnalogOut.TabPages
                        avcPrint.SelectPage(aoTab.Name)
                        PrintForm1.DocumentName = aoTab.Text
                        PrintForm1.Print(avcPrint, 4)
                        avcPrint.resetVisibility()
                    Next
                ElseIf tabKey.Controls.Contains(tcAVC6_CFM) Then
                    For Each cfmTab As Windows.Forms.TabPage In tcAVC6_CFM.TabPages
                        avcPrint.SelectPage(cfmTab.Name)
                        PrintForm1.DocumentName = cfmTab.Text
                        PrintForm1.Print(avcPrint, 4)
                        avcPrint.resetVisibility()
                    Next
                ElseIf tabKey.Controls.Contains(tcAVC6_HoodStateTable) Then
                    For Each hoodTab As Windows.Forms.TabPage In tcAVC6_HoodStateTable.TabPages
                        avcPrint.SelectPage(hoodTab.Name)
                        PrintForm1.DocumentName = hoodTab.Text
                        PrintForm1.Print(avcPrint, 4)
                        avcPrint.resetVisibility()
                    Next
                Else
                    avcPrint.SelectPage(tabKey.Name)
                    PrintForm1.DocumentName = tabKey.Text
                    PrintForm1.Print(avcPrint, 4)
                    avcPrint.resetVisibility()
                End If
                ' Runs once more after each outer page, so the print form is reset before the next
                ' outer page in every branch.
                avcPrint.resetVisibility()
            Next
            avcPrint.Dispose()
        End If
        Enabled = True
        Activate()
    End Sub

    ''' <summary>
    ''' The chooser form reports its result through the shared printSelectedPages flag and pageList.
    ''' This handler consumes both.
    ''' </summary>
    Private Sub SelectPagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectPagesToolStripMenuItem.Click
        Dim selectPages As New frmSelectAVCFormsToPrint
        AddOwnedForm(selectPages)
        selectPages.ShowDialog()
        If printSelectedPages = True Then
            ' The flag is cleared before printing, so a later run that cancels the chooser does
            ' not print again.
            printSelectedPages = False
            DialogResult = PrintDialog1.ShowDialog()
            If DialogResult = Windows.Forms.DialogResult.OK Then
                Enabled = False
                PrintDialog1.PrintToFile = False
                PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
                Dim sc As New frmAVCPrint
                AddOwnedForm(sc)
                sc.Show()
                PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
                ' Each entry in pageList is printed in list order, using its Name to select the
                ' page and its Text as the document name.
                For Each page In pageList
                    sc.SelectPage(page.Name)
                    PrintForm1.DocumentName = page.Text
                    PrintForm1.Print(sc, 4)
                    sc.resetVisibility()
                Next
                ' Clearing pageList after printing means the next selection starts from an empty
                ' list.
                pageList.Clear()
                sc.Dispose()
                Enabled = True
            End If
        End If
        ' ShowDialog does not dispose the form it shows, so the chooser is disposed here after its
        ' result has been read.
        selectPages.Dispose()
        Activate()
    End Sub
#End Region


    ''' <summary>
    ''' The CR-LF pairs put each actuator type code on its own tooltip line.
    ''' </summary>
    Private Sub cbAVC6_actuatorType_MouseHover(sender As Object, e As EventArgs) Handles cbAVC6_actuatorType.MouseHover
        'Attaches a tooltip to cbAVC6_ actuatorType
        tip.SetToolTip(cbAVC6_actuatorType, "Actuator Type Selection: " & Chr(13) & Chr(10) & " 03: FLP 2s " & Chr(13) & Chr(10) & " 05: FSP 2s " & Chr(13) & Chr(10) & " 07: FLP 21s")
    End Sub

    Private Sub tbAVC6_ModelOptions_MouseHover(sender As Object, e As EventArgs) Handles tbAVC6_ModelOptions.MouseHover
        'Attaches a Tooltip to tbAVC6_ModelOptions
        tip.SetToolTip(tbAVC6_ModelOptions, "Options are:" & Chr(13) & Chr(10) & " A: AccuNet" & Chr(13) & Chr(10) & " F: Flanges" & Chr(13) & Chr(10) & " I: Insulation" & Chr(13) & Chr(10) & " S: Tight Shut-off" & Chr(13) & Chr(10) & " W: Wireless Bluetooth")
    End Sub

    ''' <summary>
    ''' One handler serves four type text boxes and their labels. The tooltip is attached to
    ''' whichever control raised the event, so each one gets the shared aiScale text.
    ''' </summary>
    Private Sub aiScale_Type_MouseEnter(sender As Object, e As EventArgs) Handles Label844.MouseEnter, tbAVC6_aiScale1_Type.MouseEnter, Label878.MouseEnter, tbAVC6_aiScale2_Type.MouseEnter, Label912.MouseEnter, tbAVC6_aiScale3_Type.MouseEnter, Label946.MouseEnter, tbAVC6_aiScale4_Type.MouseEnter
        'Attaches a Tooltip to aiScale_Type TextBoxes
        tip.SetToolTip(sender, aiScaleToolTipText)
    End Sub

    ''' <summary>
    ''' Prints the fixed "Configuration Summary" page to a preview instead of a printer. It uses the
    ''' same dialog, margin and owned-form steps as current-page printing.
    ''' </summary>
    Private Sub ConfigurationSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click
        Enabled = False
        DialogResult = PrintDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' As in the other print paths, the dialog's printer settings are copied into
            ' PrintForm1 here.
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim sc As New frmAVCPrint
            AddOwnedForm(sc)
            sc.Show()

            ' The page is chosen by the literal name "Configuration Summary", not by a tab
            ' selection.
            sc.SelectPage("Configuration Summary")

            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            PrintForm1.Print(sc, 4)

            sc.resetVisibility()
            sc.Dispose()
        End If
        ' Re-enabled and activated on every path, including when the print dialog is cancelled.
        Enabled = True
        Activate()

    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

    Private Sub tbAVC5_LFECCutEnable_3_4_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
