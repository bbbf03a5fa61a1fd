''' <summary>
''' Lets the user choose which GARVIDEX pages to print by ticking check boxes, each of which adds
''' its tab page to the shared pageList or removes it. Each page handler takes its tab page from the
''' default instance of the owning form, chosen by Owner.Name. Those boxes only contribute when the
''' owner is named frmGARVIDEXConverter or frmGARVIDEXViewer. After every change checkForPrintReady
''' enables Print and Clear All only while pageList is not empty. Print closes with
''' printSelectedPages True and pageList kept for the caller, while Cancel closes with it False and
''' pageList emptied.
''' </summary>
Public Class frmSelectGARVIDEXFormsToPrint

    ''' <summary>
    ''' A TabPage that is never placed on a form and stands in pageList for the configuration
    ''' summary, which has no real tab page; the same instance must be added and removed so that
    ''' Remove finds it by reference.
    ''' </summary>
    Private configPageProxy As TabPage = New TabPage With {.Name = "Configuration Summary"}

    Private Sub cbIdentification_CheckedChanged(sender As Object, e As EventArgs) Handles cbIdentification.CheckedChanged
        ' The owner's name picks which form's default instance supplies the page. If the name
        ' matches neither form, nothing is added or removed, but checkForPrintReady still runs.
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                ' CheckedChanged fires only on a real change, so adds and removes alternate and
                ' each page appears at most once. pageList keeps pages in the order they were
                ' ticked, not the order of the boxes on the form.
                If cbIdentification.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_ID)
                Else
                    pageList.Remove(.tpGARVIDEX6_ID)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbIdentification.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_ID)
                Else
                    pageList.Remove(.tpGARVIDEX6_ID)
                End If
            End With
        End If
        ' Runs after every add or remove so the buttons always reflect the current list.
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern as the identification handler, for the first analog output configuration page.
    ''' </summary>
    Private Sub cbAoCfg1_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoCfg1.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbAoCfg1.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_aoCfg1)
                Else
                    pageList.Remove(.tpGARVIDEX6_aoCfg1)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbAoCfg1.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_aoCfg1)
                Else
                    pageList.Remove(.tpGARVIDEX6_aoCfg1)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the first analog output scaling page.
    ''' </summary>
    Private Sub cbAoScale1_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoScale1.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbAoScale1.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_aoScale1)
                Else
                    pageList.Remove(.tpGARVIDEX6_aoScale1)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbAoScale1.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_aoScale1)
                Else
                    pageList.Remove(.tpGARVIDEX6_aoScale1)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the LFEC page.
    ''' </summary>
    Private Sub cbLFEC_CheckedChanged(sender As Object, e As EventArgs) Handles cbLFEC.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbLFEC.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_LFEC)
                Else
                    pageList.Remove(.tpGARVIDEX6_LFEC)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbLFEC.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_LFEC)
                Else
                    pageList.Remove(.tpGARVIDEX6_LFEC)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the channel 1 CFM page.
    ''' </summary>
    Private Sub cbCfmCh1_CheckedChanged(sender As Object, e As EventArgs) Handles cbCfmCh1.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbCfmCh1.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_CFMCh1)
                Else
                    pageList.Remove(.tpGARVIDEX6_CFMCh1)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbCfmCh1.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_CFMCh1)
                Else
                    pageList.Remove(.tpGARVIDEX6_CFMCh1)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the channel 2 CFM page.
    ''' </summary>
    Private Sub cbCfmCh2_CheckedChanged(sender As Object, e As EventArgs) Handles cbCfmCh2.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbCfmCh2.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_CFMCh2)
                Else
                    pageList.Remove(.tpGARVIDEX6_CFMCh2)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbCfmCh2.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_CFMCh2)
                Else
                    pageList.Remove(.tpGARVIDEX6_CFMCh2)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the flow page.
    ''' </summary>
    Private Sub cbFlow_CheckedChanged(sender As Object, e As EventArgs) Handles cbFlow.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbFlow.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_Flow)
                Else
                    pageList.Remove(.tpGARVIDEX6_Flow)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbFlow.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_Flow)
                Else
                    pageList.Remove(.tpGARVIDEX6_Flow)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the BACnet page.
    ''' </summary>
    Private Sub cbBacNet_CheckedChanged(sender As Object, e As EventArgs) Handles cbBacNet.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbBacNet.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_BACnet)
                Else
                    pageList.Remove(.tpGARVIDEX6_BACnet)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbBacNet.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_BACnet)
                Else
                    pageList.Remove(.tpGARVIDEX6_BACnet)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    ''' <summary>
    ''' Same pattern, for the control settings page.
    ''' </summary>
    Private Sub cbControl_CheckedChanged(sender As Object, e As EventArgs) Handles cbControl.CheckedChanged
        If Owner.Name = "frmGARVIDEXConverter" Then
            With frmGARVIDEXConverter
                If cbControl.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_ControlSettings)
                Else
                    pageList.Remove(.tpGARVIDEX6_ControlSettings)
                End If
            End With
        ElseIf Owner.Name = "frmGARVIDEXViewer" Then
            With frmGARVIDEXViewer
                If cbControl.CheckState = CheckState.Checked Then
                    pageList.Add(.tpGARVIDEX6_ControlSettings)
                Else
                    pageList.Remove(.tpGARVIDEX6_ControlSettings)
                End If
            End With
        End If
        checkForPrintReady()
    End Sub

    Private Sub checkForPrintReady()
        ' For example, ticking one box gives a Count of 1 and enables both buttons, and unticking
        ' it gives 0 and disables them again.
        If pageList.Count <> 0 Then
            btnPrint.Enabled = True
            btnClearAll.Enabled = True
        Else
            btnPrint.Enabled = False
            btnClearAll.Enabled = False
        End If
    End Sub

    Private Sub btnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        ' Every control in gbPages must be a CheckBox, or the loop's cast throws. Unchecking a
        ' ticked box raises its CheckedChanged handler, which removes its page, so pageList
        ' empties through the handlers and the buttons end up disabled. Boxes that are already
        ' unchecked raise nothing.
        For Each cb As CheckBox In gbPages.Controls
            cb.CheckState = CheckState.Unchecked
        Next
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' pageList is left as it is so that the code that opened this dialog can read the chosen
        ' pages together with this flag.
        printSelectedPages = True
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        printSelectedPages = False
        ' Empties the list directly rather than through the handlers, so the check boxes keep
        ' their ticks while the list is empty.
        pageList.Clear()
        Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles cbConfigSummary.CheckedChanged
        ' Unlike the page handlers, this one ignores Owner and always uses the placeholder page,
        ' so the summary can be chosen whatever form owns the dialog.
        If cbConfigSummary.Checked Then
            pageList.Add(configPageProxy)
        Else
            pageList.Remove(configPageProxy)
        End If
        checkForPrintReady()
    End Sub

End Class
