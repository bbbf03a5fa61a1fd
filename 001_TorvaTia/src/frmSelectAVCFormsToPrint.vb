''' <summary>
''' Lets the user tick which configuration pages to print and collects the matching TabPage objects
''' in the shared Globals.pageList. Each page checkbox's CheckedChanged handler reads the owner
''' form's Name to choose whether the page comes from the frmAVCConverter or the frmAVCViewer
''' default instance. Ticking a box adds its page and unticking removes it, and then
''' checkForPrintReady enables Print and Clear All only while the list holds something. Print sets
''' Globals.printSelectedPages to True and leaves the list filled, while Cancel sets it False and
''' empties the list. The form must be shown with an owner, because every page handler reads
''' Me.Owner.Name.
''' </summary>
Public Class frmSelectAVCFormsToPrint

    ''' <summary>
    ''' A stand-alone TabPage that is never placed on a form. Only its Name is set, so it serves as
    ''' the list entry for the configuration summary. It is created once per instance of this form,
    ''' so cbConfigSummary's handler adds and later removes the very same object, and Remove finds
    ''' it by that reference.
    ''' </summary>
    Dim configPageProxy As New TabPage() With {.Name = "Configuration Summary"}

    ''' <summary>
    ''' Every page checkbox handler below follows this pattern: pick the owning screen, add or
    ''' remove one of that screen's tab pages in Globals.pageList, then refresh the buttons. If the
    ''' owner's Name matches none of the three strings, the list is left unchanged.
    ''' </summary>
    Private Sub cbIdentification_CheckedChanged(sender As Object, e As EventArgs) Handles cbIdentification.CheckedChanged
        ' Me.Owner is Nothing when the form was shown without an owner, and reading its Name then
        ' throws NullReferenceException. Callers must therefore pass an owner to Show or
        ' ShowDialog.
        If (Me.Owner.Name = "frmAVCConverter") Then
            ' Used as a value, frmAVCConverter is the My.Forms default instance. The page
            ' therefore comes from that instance and not from the Owner object, and the two are
            ' the same only when the owner is the default instance. If no default instance exists
            ' yet, reading it creates one.
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbIdentification.CheckState = CheckState.Checked) Then
                ' CheckedChanged fires only when the state actually changes, so ticks and unticks
                ' alternate and each Remove undoes the earlier Add made for this box.
                Globals.pageList.Add(frmAVCConv.tpAVC6_ID)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_ID)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            ' frmAVCPrint picks its panel by the page's name alone, so the AVR6 screen takes the
            ' viewer's pages of the same names.
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbIdentification.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_ID)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_ID)
            End If
        End If
        ' This runs on every change, even when no owner branch matched, so the button state always
        ' follows the current count of Globals.pageList.
        checkForPrintReady()
    End Sub

    '  PAGE INDEX    OBJECT-NAME
    '     0             tpAVC6_Setup
    '     1             tpAVC6_ID
    '     2             tpAVC6_aiScale1
    '     3             tpAVC6_aiScale2
    '     4             tpAVC6_aiScale3
    '     5             tpAVC6_aiScale4
    '     6             tpAVC6_aoScale1
    '     7             tpAVC6_aoScale2
    '     8             tpAVC6_aoScale3
    '     9             tpAVC6_aoScale4
    '     10            tpAVC6_aoCfg1
    '     11            tpAVC6_aoCfg2
    '     12            tpAVC6_aoCfg3
    '     13            tpAVC6_aoCfg4
    '     14            tpAVC6_DI
    '     15            tpAVC6_EPI
    '     16            tpAVC6_vavCfg0
    '     17            tpAVC6_vavCfg1
    '     18            tpAVC6_vavCfg2
    '     19            tpAVC6_vavCfg3
    '     20            tpAVC6_cfmAlrm
    '     21            tpAVC6_devAlrm
    '     22            tpAVC6_EnrgConsAlrm
    '     23            tpAVC6_sashDef
    '     24            tpAVC6_LFEC
    '     25            tpAVC6_Actuator
    '     26            tpAVC6_CFMCh1
    '     27            tpAVC6_CFMCh2
    '     28            tpAVC6_DisplayUnits
    '     29            tpAVC6_BACnet
    '     30            tpAVC6_FHPurge
    '     31            tpAVC6_ControlSettings
    Private Sub cbAiScale1_CheckedChanged(sender As Object, e As EventArgs) Handles cbAiScale1.CheckedChanged
        ' Handles tpAVC6_aiScale1, index 2 in the table above. Nothing here uses the index; the
        ' list receives the TabPage object itself.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAiScale1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aiScale1)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aiScale1)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAiScale1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aiScale1)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aiScale1)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAiScale2_CheckedChanged(sender As Object, e As EventArgs) Handles cbAiScale2.CheckedChanged
        ' Handles tpAVC6_aiScale2 (index 3). Owner names are compared with =, which is
        ' case-sensitive under the default Option Compare Binary, so an owner form with a
        ' different Name falls through both branches.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAiScale2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aiScale2)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aiScale2)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAiScale2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aiScale2)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aiScale2)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAiScale3_CheckedChanged(sender As Object, e As EventArgs) Handles cbAiScale3.CheckedChanged
        ' Handles tpAVC6_aiScale3 (index 4). When neither owner branch matches, the box still
        ' shows as checked although nothing was added. Print can then stay disabled while boxes
        ' are ticked.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAiScale3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aiScale3)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aiScale3)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAiScale3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aiScale3)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aiScale3)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAiScale4_CheckedChanged(sender As Object, e As EventArgs) Handles cbAiScale4.CheckedChanged
        ' Handles tpAVC6_aiScale4 (index 5). Each scale and cfg box is wired to exactly one page,
        ' so adding another page to the dialog needs its own checkbox and its own handler in this
        ' pattern.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAiScale4.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aiScale4)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aiScale4)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAiScale4.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aiScale4)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aiScale4)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoScale1_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoScale1.CheckedChanged
        ' Handles tpAVC6_aoScale1 (index 6). The local variable only holds a reference to the
        ' default instance and is re-read on every event, so a page always comes from whichever
        ' instance is current at the moment of the tick.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoScale1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoScale1)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoScale1)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoScale1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoScale1)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoScale1)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoScale2_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoScale2.CheckedChanged
        ' Handles tpAVC6_aoScale2 (index 7). pageList lives in Globals rather than in this form,
        ' so selections made here outlive the form once it closes.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoScale2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoScale2)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoScale2)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoScale2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoScale2)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoScale2)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoScale3_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoScale3.CheckedChanged
        ' Handles tpAVC6_aoScale3 (index 8), with the same pairing of tick adds and untick removes
        ' as the boxes above.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoScale3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoScale3)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoScale3)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoScale3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoScale3)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoScale3)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoScale4_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoScale4.CheckedChanged
        ' Handles tpAVC6_aoScale4 (index 9), the last of the four aoScale pages.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoScale4.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoScale4)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoScale4)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoScale4.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoScale4)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoScale4)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoCfg1_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoCfg1.CheckedChanged
        ' Handles tpAVC6_aoCfg1 (index 10). The aoCfg boxes pair with the aoScale boxes by number
        ' but are independent, so either page can be printed without the other.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoCfg1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoCfg1)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoCfg1)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoCfg1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoCfg1)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoCfg1)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoCfg2_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoCfg2.CheckedChanged
        ' Handles tpAVC6_aoCfg2 (index 11).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoCfg2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoCfg2)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoCfg2)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoCfg2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoCfg2)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoCfg2)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoCfg3_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoCfg3.CheckedChanged
        ' Handles tpAVC6_aoCfg3 (index 12).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoCfg3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoCfg3)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoCfg3)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoCfg3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoCfg3)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoCfg3)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAoCfg4_CheckedChanged(sender As Object, e As EventArgs) Handles cbAoCfg4.CheckedChanged
        ' Handles tpAVC6_aoCfg4 (index 13), the last of the aoCfg pages.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAoCfg4.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_aoCfg4)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_aoCfg4)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAoCfg4.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_aoCfg4)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_aoCfg4)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbDigitalInput_CheckedChanged(sender As Object, e As EventArgs) Handles cbDigitalInput.CheckedChanged
        ' The box name differs from the page name: cbDigitalInput adds or removes tpAVC6_DI (index
        ' 14).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbDigitalInput.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_DI)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_DI)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbDigitalInput.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_DI)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_DI)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbEPI_CheckedChanged(sender As Object, e As EventArgs) Handles cbEPI.CheckedChanged
        ' Handles tpAVC6_EPI (index 15). Load hides this box for any access level other than 1, so
        ' those users cannot tick it and the page stays out of their list unless it was already
        ' checked.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbEPI.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_EPI)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_EPI)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbEPI.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_EPI)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_EPI)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbVav0_CheckedChanged(sender As Object, e As EventArgs) Handles cbVav0.CheckedChanged
        ' cbVav0 adds or removes tpAVC6_vavCfg0 (index 16). The vav pages are numbered from 0,
        ' while the ai and ao pages start at 1.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbVav0.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_vavCfg0)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_vavCfg0)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbVav0.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_vavCfg0)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_vavCfg0)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbVav1_CheckedChanged(sender As Object, e As EventArgs) Handles cbVav1.CheckedChanged
        ' Handles tpAVC6_vavCfg1 (index 17).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbVav1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_vavCfg1)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_vavCfg1)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbVav1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_vavCfg1)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_vavCfg1)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbVav2_CheckedChanged(sender As Object, e As EventArgs) Handles cbVav2.CheckedChanged
        ' Handles tpAVC6_vavCfg2 (index 18).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbVav2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_vavCfg2)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_vavCfg2)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbVav2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_vavCfg2)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_vavCfg2)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbVav3_CheckedChanged(sender As Object, e As EventArgs) Handles cbVav3.CheckedChanged
        ' Handles tpAVC6_vavCfg3 (index 19), the last of the four vav pages.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbVav3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_vavCfg3)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_vavCfg3)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbVav3.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_vavCfg3)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_vavCfg3)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbCfmAlrm_CheckedChanged(sender As Object, e As EventArgs) Handles cbCfmAlrm.CheckedChanged
        ' Handles tpAVC6_cfmAlrm (index 20).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbCfmAlrm.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_cfmAlrm)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_cfmAlrm)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbCfmAlrm.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_cfmAlrm)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_cfmAlrm)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbDevAlrm_CheckedChanged(sender As Object, e As EventArgs) Handles cbDevAlrm.CheckedChanged
        ' Handles tpAVC6_devAlrm (index 21).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbDevAlrm.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_devAlrm)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_devAlrm)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbDevAlrm.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_devAlrm)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_devAlrm)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbEnrg_CheckedChanged(sender As Object, e As EventArgs) Handles cbEnrg.CheckedChanged
        ' The box name differs from the page name: cbEnrg adds or removes tpAVC6_EnrgConsAlrm
        ' (index 22).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbEnrg.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_EnrgConsAlrm)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_EnrgConsAlrm)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbEnrg.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_EnrgConsAlrm)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_EnrgConsAlrm)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbSashes_CheckedChanged(sender As Object, e As EventArgs) Handles cbSashes.CheckedChanged
        ' The box name differs from the page name: cbSashes adds or removes tpAVC6_sashDef (index
        ' 23).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbSashes.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_sashDef)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_sashDef)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbSashes.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_sashDef)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_sashDef)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbLFEC_CheckedChanged(sender As Object, e As EventArgs) Handles cbLFEC.CheckedChanged
        ' Handles tpAVC6_LFEC (index 24). Like cbEPI, this box is hidden by Load for access levels
        ' other than 1.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbLFEC.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_LFEC)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_LFEC)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbLFEC.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_LFEC)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_LFEC)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbAct_CheckedChanged(sender As Object, e As EventArgs) Handles cbAct.CheckedChanged
        ' The box name differs from the page name: cbAct adds or removes tpAVC6_Actuator (index
        ' 25).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbAct.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_Actuator)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_Actuator)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbAct.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_Actuator)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_Actuator)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbCfmCh1_CheckedChanged(sender As Object, e As EventArgs) Handles cbCfmCh1.CheckedChanged
        ' cbCfmCh1 adds or removes tpAVC6_CFMCh1 (index 26). The names differ only in letter case.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbCfmCh1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_CFMCh1)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_CFMCh1)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbCfmCh1.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_CFMCh1)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_CFMCh1)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbCfmCh2_CheckedChanged(sender As Object, e As EventArgs) Handles cbCfmCh2.CheckedChanged
        ' cbCfmCh2 adds or removes tpAVC6_CFMCh2 (index 27).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbCfmCh2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_CFMCh2)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_CFMCh2)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbCfmCh2.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_CFMCh2)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_CFMCh2)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbFlow_CheckedChanged(sender As Object, e As EventArgs) Handles cbFlow.CheckedChanged
        ' The box name does not follow the page name: cbFlow adds or removes tpAVC6_DisplayUnits
        ' (index 28).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbFlow.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_DisplayUnits)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_DisplayUnits)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbFlow.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_DisplayUnits)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_DisplayUnits)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbBacNet_CheckedChanged(sender As Object, e As EventArgs) Handles cbBacNet.CheckedChanged
        ' cbBacNet adds or removes tpAVC6_BACnet (index 29).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbBacNet.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_BACnet)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_BACnet)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbBacNet.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_BACnet)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_BACnet)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbHood_CheckedChanged(sender As Object, e As EventArgs) Handles cbHood.CheckedChanged
        ' The box name differs from the page name: cbHood adds or removes tpAVC6_FHPurge (index
        ' 30).
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbHood.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_FHPurge)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_FHPurge)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbHood.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_FHPurge)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_FHPurge)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub cbControl_CheckedChanged(sender As Object, e As EventArgs) Handles cbControl.CheckedChanged
        ' cbControl adds or removes tpAVC6_ControlSettings (index 31), the highest index in the
        ' table.
        If (Me.Owner.Name = "frmAVCConverter") Then
            Dim frmAVCConv As frmAVCConverter = frmAVCConverter
            If (cbControl.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCConv.tpAVC6_ControlSettings)
            Else
                Globals.pageList.Remove(frmAVCConv.tpAVC6_ControlSettings)
            End If
        ElseIf (Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVR6Viewer") Then
            Dim frmAVCView As frmAVCViewer = frmAVCViewer
            If (cbControl.CheckState = CheckState.Checked) Then
                Globals.pageList.Add(frmAVCView.tpAVC6_ControlSettings)
            Else
                Globals.pageList.Remove(frmAVCView.tpAVC6_ControlSettings)
            End If
        End If
        checkForPrintReady()
    End Sub

    Private Sub btnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        ' Every control in gbPages is cast to CheckBox, so placing any other kind of control in
        ' that group box makes this loop throw InvalidCastException. Hidden boxes such as cbEPI
        ' and cbLFEC are still in the collection, so they are unchecked too.
        For Each cb As CheckBox In gbPages.Controls
            ' Setting the state raises each box's CheckedChanged, so the page handlers remove
            ' their own pages and checkForPrintReady disables both buttons once the list is empty.
            ' Boxes that are already unchecked raise nothing.
            cb.CheckState = CheckState.Unchecked
        Next
    End Sub

    ''' <summary>
    ''' Print and Clear All are enabled together exactly when the shared list is non-empty. Load
    ''' does not call this, so on opening the buttons keep their designer state until the first box
    ''' changes, even if Globals.pageList still holds pages from an earlier use.
    ''' </summary>
    Private Sub checkForPrintReady()
        If (Globals.pageList.Count <> 0) Then
            Me.btnPrint.Enabled = True
            Me.btnClearAll.Enabled = True
        Else
            Me.btnPrint.Enabled = False
            Me.btnClearAll.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel marks the selection as not to be printed and also empties the shared list, so no
        ' page chosen here is left for later.
        Globals.printSelectedPages = False
        Globals.pageList.Clear()
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Print only sets the flag; the chosen pages stay in Globals.pageList after the form
        ' closes. Closing the window by its title bar runs neither this handler nor Cancel, so the
        ' flag and the list keep whatever values they had.
        Globals.printSelectedPages = True
        Me.Close()
    End Sub

    Private Sub frmSelectAVCFormsToPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Access level 1 keeps every box visible, and any other level hides the EPI and LFEC
        ' boxes. Hide changes only visibility, not the check state.
        If (My.Settings.UserAccessLevel <> 1) Then
            cbEPI.Hide()     'hide EPI settings for a normal user account
            cbLFEC.Hide()    'hide LFEC settings for a normal user accout
        End If
    End Sub

    ''' <summary>
    ''' This handler is named CheckBox1 but is wired to cbConfigSummary. Unlike the page handlers,
    ''' it never reads the owner, so the summary entry is added for any owner. It tests Checked,
    ''' which is also True when a three-state box is Indeterminate, where the page handlers would
    ''' treat that state as unticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles cbConfigSummary.CheckedChanged
        If (cbConfigSummary.Checked) Then
            ' The proxy page carries only the name Configuration Summary and holds no controls of
            ' its own.
            Globals.pageList.Add(configPageProxy)
        Else
            Globals.pageList.Remove(configPageProxy)
        End If
        checkForPrintReady()
    End Sub
End Class
