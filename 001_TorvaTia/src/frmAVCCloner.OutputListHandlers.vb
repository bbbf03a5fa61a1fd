' Gives the cloner form's checkboxes two jobs: choosing which output entries are collected, and
' showing the current viewer values behind each choice. Each CheckStateChanged handler passes its
' checkbox and one string field to updateOutputList, which adds that string to the shared
' outputList when the box is checked and removes it when unchecked. The MouseEnter handlers
' rebuild a tooltip from text boxes on frmAVCViewer each time the pointer enters, so the hint
' shows whatever the viewer holds at that moment. outputList therefore reflects the sequence of
' check and uncheck events.
Partial Public Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins the vavCfg0 viewer fields into one comma-separated tooltip, in this order: setpoint,
    ''' min and max volume, then the five-value groups (in delay, out delay, lower limit, upper
    ''' limit, enable) for Cfm alarm, Cfm deviation alarm, Fv alarm, Fv deviation alarm and sash
    ''' position alarm, and finally relay inverted. An empty field still gets its separator, so
    ''' blanks appear as ", , ".
    ''' </summary>
    Private Sub cbVavCfg0_MouseEnter(sender As Object, e As EventArgs) Handles cbVavCfg0.MouseEnter
        ToolTip1.SetToolTip(sender, "Value(s): " & _
                            frmAVCViewer.tbAVC6_vavCfg0Setpoint.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmMinVol.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmMaxVol.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmAlarmInDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmAlarmOutDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmAlarmLowerLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmAlarmUpperLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmAlarmEnable.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmInDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0CfmDevAlarmEnable.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvAlarmInDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvAlarmOutDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvAlarmLowerLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvAlarmUpperLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvAlarmEnable.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmInDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmOutDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text & ", " &
                            frmAVCViewer.tbAVC6_vavCfg0FvDevAlarmEnable.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmInDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0SashPositionAlarmEnable.Text & ", " & _
                            frmAVCViewer.tbAVC6_vavCfg0RelayInverted.Text)
    End Sub

    ''' <summary>
    ''' The cavSetName checkboxes numbered 0 to 3 each toggle their own cavSetNameNOut string.
    ''' </summary>
    Private Sub cbCavSetName0_CheckStateChanged(sender As Object, e As EventArgs) Handles cbCavSetName0.CheckStateChanged
        updateOutputList(sender, cavSetName0Out)
    End Sub

    ''' <summary>
    ''' The tooltips for the cavSetName checkboxes read viewer fields numbered one higher than the
    ''' checkbox, so index 0 shows tbAVC6_cavSetName1, and so on up to 3 showing tbAVC6_cavSetName4.
    ''' </summary>
    Private Sub cbCavSetName0_MouseEnter(sender As Object, e As EventArgs) Handles cbCavSetName0.MouseEnter
        ToolTip1.SetToolTip(sender, "Value(s): " & _
                            frmAVCViewer.tbAVC6_cavSetName1.Text)
    End Sub

    Private Sub cbCavSetName1_CheckStateChanged(sender As Object, e As EventArgs) Handles cbCavSetName1.CheckStateChanged
        updateOutputList(sender, cavSetName1Out)
    End Sub

    Private Sub cbCavSetName1_MouseEnter(sender As Object, e As EventArgs) Handles cbCavSetName1.MouseEnter
        ToolTip1.SetToolTip(sender, "Value(s): " & _
                            frmAVCViewer.tbAVC6_cavSetName2.Text)
    End Sub

    Private Sub cbCavSetName2_CheckStateChanged(sender As Object, e As EventArgs) Handles cbCavSetName2.CheckStateChanged
        updateOutputList(sender, cavSetName2Out)
    End Sub

    Private Sub cbCavSetName2_MouseEnter(sender As Object, e As EventArgs) Handles cbCavSetName2.MouseEnter
        ToolTip1.SetToolTip(sender, "Value(s): " & _
                            frmAVCViewer.tbAVC6_cavSetName3.Text)
    End Sub

    Private Sub cbCavSetName3_CheckStateChanged(sender As Object, e As EventArgs) Handles cbCavSetName3.CheckStateChanged
        updateOutputList(sender, cavSetName3Out)
    End Sub

    Private Sub cbCavSetName3_MouseEnter(sender As Object, e As EventArgs) Handles cbCavSetName3.MouseEnter
        ToolTip1.SetToolTip(sender, "Value(s): " & _
                            frmAVCViewer.tbAVC6_cavSetName4.Text)
    End Sub


    ''' <summary>
    ''' The aiScale, aoCfg and aoScale handlers from here on follow the same pattern, with no
    ''' tooltip: one checkbox maps to one string.
    ''' </summary>
    Private Sub cbAiScale1_CheckStateChanged(sender As Object, e As EventArgs) Handles cbAiScale1.CheckStateChanged
        updateOutputList(sender, aiScale1Out)
    End Sub
    Private Sub cbaiScale2_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaiScale2.CheckStateChanged
        updateOutputList(sender, aiScale2Out)
    End Sub
    Private Sub cbaiScale3_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaiScale3.CheckStateChanged
        updateOutputList(sender, aiScale3Out)
    End Sub
    Private Sub cbaiScale4_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaiScale4.CheckStateChanged
        updateOutputList(sender, aiScale4Out)
    End Sub
    Private Sub cbaoCfg1_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoCfg1.CheckStateChanged
        updateOutputList(sender, aoCfg1Out)
    End Sub
    Private Sub cbaoCfg2_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoCfg2.CheckStateChanged
        updateOutputList(sender, aoCfg2Out)
    End Sub
    Private Sub cbaoCfg3_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoCfg3.CheckStateChanged
        updateOutputList(sender, aoCfg3Out)
    End Sub
    Private Sub cbaoCfg4_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoCfg4.CheckStateChanged
        updateOutputList(sender, aoCfg4Out)
    End Sub
    Private Sub cbaoScale1_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoScale1.CheckStateChanged
        updateOutputList(sender, aoScale1Out)
    End Sub
    Private Sub cbaoScale2_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoScale2.CheckStateChanged
        updateOutputList(sender, aoScale2Out)
    End Sub
    Private Sub cbaoScale3_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoScale3.CheckStateChanged
        updateOutputList(sender, aoScale3Out)
    End Sub
    Private Sub cbaoScale4_CheckStateChanged(sender As Object, e As EventArgs) Handles cbaoScale4.CheckStateChanged
        updateOutputList(sender, aoScale4Out)
    End Sub
    ''' <summary>
    ''' One checkbox controls two entries, both added on check and both removed on uncheck. On
    ''' check, the FH setpoint string is appended before the default setpoint string.
    ''' </summary>
    Private Sub cbBACnetFHSetpoint_CheckStateChanged(sender As Object, e As EventArgs) Handles cbBACnetFHSetpoint.CheckStateChanged
        updateOutputList(sender, bacNetOutBACnetFHStpt)
        updateOutputList(sender, bacNetOutDefaultBACnetStpt)
    End Sub
    Private Sub cbCavSet_CheckStateChanged(sender As Object, e As EventArgs) Handles cbCavSet.CheckStateChanged
        updateOutputList(sender, cavSetOut)
    End Sub
    Private Sub cbCfmBiasSet_CheckStateChanged(sender As Object, e As EventArgs) Handles cbCfmBiasSet.CheckStateChanged
        updateOutputList(sender, cfmBiasSetOut)
    End Sub
    Private Sub cbDevAlrm_CheckStateChanged(sender As Object, e As EventArgs) Handles cbDevAlrm.CheckStateChanged
        updateOutputList(sender, devAlrmOut)
    End Sub
    Private Sub cbdiCfg0_CheckStateChanged(sender As Object, e As EventArgs) Handles cbdiCfg0.CheckStateChanged
        updateOutputList(sender, di0cfgOut)
    End Sub
    Private Sub cbdiCfg1_CheckStateChanged(sender As Object, e As EventArgs) Handles cbdiCfg1.CheckStateChanged
        updateOutputList(sender, di1cfgOut)
    End Sub
    Private Sub cbFiltc_CheckStateChanged(sender As Object, e As EventArgs) Handles cbFiltc.CheckStateChanged
        updateOutputList(sender, filterOut)
    End Sub
    Private Sub cbFlUnits_CheckStateChanged(sender As Object, e As EventArgs) Handles cbFlUnits.CheckStateChanged
        updateOutputList(sender, flUnitsOut)
    End Sub
    Private Sub cbPurgeCfg_CheckStateChanged(sender As Object, e As EventArgs) Handles cbPurgeCfg.CheckStateChanged
        updateOutputList(sender, purgeOut)
    End Sub
    ''' <summary>
    ''' Keeps outputList in step with a checkbox. sender is late bound, so any control passed here
    ''' must expose a Checked property or the call fails at run time.
    ''' </summary>
    Private Sub updateOutputList(sender As Object, updateStr As String)
        ' CheckStateChanged fires only when the state actually changes. Each check therefore adds
        ' one copy and each uncheck removes one copy.
        If sender.Checked Then
            outputList.Add(updateStr)
        Else
            ' Remove takes out only the first matching entry. If the same string is ever in the
            ' list twice, one uncheck leaves one copy behind.
            outputList.Remove(updateStr)

        End If
        ' If the string passed in is Nothing, the Add above puts a Nothing entry into the list.
        ' This pass strips such entries so that later consumers see only real strings. Any
        ' exception during the pass is swallowed, so the list is left as far as the pass got.
        Try
            ' The loop walks backwards, so removing an item never shifts an index that has not
            ' been visited yet. Example: with ["a", Nothing, "b"], index 2 keeps "b", index 1
            ' removes Nothing to leave ["a","b"], and index 0 still points at "a".
            For index = outputList.Count - 1 To 0 Step -1
                If outputList(index) Is Nothing Then
                    outputList.Remove(outputList(index))
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub initFHMode()

    End Sub

    Private Sub initStptMode()

    End Sub

    ''' <summary>
    ''' Despite the CheckedChanged name, this handler is wired to CheckStateChanged like the others
    ''' and toggles the doSet string.
    ''' </summary>
    Private Sub cbdoSet_CheckedChanged(sender As Object, e As EventArgs) Handles cbdoSet.CheckStateChanged
        updateOutputList(sender, doSet)
    End Sub
End Class
