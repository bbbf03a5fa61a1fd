' Shows one configuration group box of the print form at a time, chosen by a page name string.
' SelectPage maps each known page name to its group box, makes that box visible and moves it to
' the shared BOX_POINT location. resetVisibility hides every top-level control on the form.
' SelectPage never hides anything, so calling resetVisibility first keeps earlier boxes from
' staying visible underneath the new one. The configuration summary page is the one case that also
' fills its box with data when it is shown.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every page box except the summaries is moved to this one spot, so the boxes overlap and
    ''' visibility alone decides which one shows.
    ''' </summary>
    Dim BOX_POINT As Point 'A fixed location to paint the active config box

    ''' <summary>
    ''' A name that matches no Case falls through the Select without error and leaves all visibility
    ''' unchanged. Most page names carry the tpAVC6_ prefix, but User Info and Configuration Summary
    ''' are matched as plain display text.
    ''' </summary>
    Friend Sub SelectPage(ByVal name As String)
        Select Case name
            Case "tpAVC6_ID" 'Identification
                gbIdentification.Visible = True
                gbIdentification.Location = BOX_POINT

            Case "tpAVC6_aiScale1"
                gbAiScale1.Visible = True
                gbAiScale1.Location = BOX_POINT

            Case "tpAVC6_aiScale2"
                gbAiScale2.Visible = True
                gbAiScale2.Location = BOX_POINT
            Case "tpAVC6_aiScale3"
                gbAiScale3.Visible = True
                gbAiScale3.Location = BOX_POINT
            Case "tpAVC6_aiScale4"
                gbAiScale4.Visible = True
                gbAiScale4.Location = BOX_POINT

            Case "tpAVC6_aoScale1"
                gbAoScale1.Visible = True
                gbAoScale1.Location = BOX_POINT
            Case "tpAVC6_aoScale2"
                gbAoScale2.Visible = True
                gbAoScale2.Location = BOX_POINT
            Case "tpAVC6_aoScale3"
                gbAoScale3.Visible = True
                gbAoScale3.Location = BOX_POINT
            Case "tpAVC6_aoScale4"
                gbAoScale4.Visible = True
                gbAoScale4.Location = BOX_POINT

            Case "tpAVC6_aoCfg1"
                gbAoCfg1.Visible = True
                gbAoCfg1.Location = BOX_POINT

            Case "tpAVC6_aoCfg2"
                gbAoCfg2.Visible = True
                gbAoCfg2.Location = BOX_POINT

            Case "tpAVC6_aoCfg3"
                gbAoCfg3.Visible = True
                gbAoCfg3.Location = BOX_POINT

            Case "tpAVC6_aoCfg4"
                gbAoCfg4.Visible = True
                gbAoCfg4.Location = BOX_POINT

            Case "tpAVC6_DI"
                gbDigitalInput.Visible = True 'digital Inputs
                gbDigitalInput.Location = BOX_POINT

            Case "tpAVC6_vavCfg0"
                gbVav0.Visible = True
                gbVav0.Location = BOX_POINT

            Case "tpAVC6_vavCfg1"
                gbVav1.Visible = True
                gbVav1.Location = BOX_POINT

            Case "tpAVC6_vavCfg2"
                gbVav2.Visible = True
                gbVav2.Location = BOX_POINT

            Case "tpAVC6_vavCfg3"
                gbVav3.Visible = True
                gbVav3.Location = BOX_POINT

            Case "tpAVC6_cfmAlrm" 'alarms and events
                gbCfmAlrm.Visible = True
                gbCfmAlrm.Location = BOX_POINT

            Case "tpAVC6_devAlrm"
                gbDevAlrm.Visible = True
                gbDevAlrm.Location = BOX_POINT

            Case "tpAVC6_EnrgConsAlrm"
                gbEnrgConsAlrm.Visible = True
                gbEnrgConsAlrm.Location = BOX_POINT

            Case "tpAVC6_sashDef" 'other configure  sash defense
                gbSashDef.Visible = True
                gbSashDef.Location = BOX_POINT
            Case "tpAVC6_LFEC"
                gbLFEC.Visible = True
                gbLFEC.Location = BOX_POINT
            Case "tpAVC6_Actuator"
                gbAct.Visible = True
                gbAct.Location = BOX_POINT
            Case "tpAVC6_CFMCh1"
                gbCFMCh1.Visible = True
                gbCFMCh1.Location = BOX_POINT
            Case "tpAVC6_CFMCh2"
                gbCFMCh2.Visible = True
                gbCFMCh2.Location = BOX_POINT
            Case "tpAVC6_DisplayUnits"
                gbDisplayUnits.Visible = True
                gbDisplayUnits.Location = BOX_POINT
            Case "tpAVC6_BACnet"
                gbBACnet.Visible = True
                gbBACnet.Location = BOX_POINT
            Case "tpAVC6_FHPurge"
                gbPurge.Visible = True
                gbPurge.Location = BOX_POINT
            Case "tpAVC6_ControlSettings"
                gbControl.Visible = True
                gbControl.Location = BOX_POINT

            Case "User Info"
                gbUserInfo.Visible = True
                gbUserInfo.Location = BOX_POINT

            Case "tpAVC6_EPI" 'misc settings and Sash & EC threshold
                gbEPI.Visible = True
                gbEPI.Location = BOX_POINT
            Case "tpAVC6_RelayOutput"
                gbRelayOutput.Visible = True
                gbRelayOutput.Location = BOX_POINT

            Case "Configuration Summary"
                'Jan 2012 Mod
                If AVC6_avSet1_Mode >= 3 Then
                    gbConfigSummaryFH.Visible = True
                    gbConfigSummaryFH.Location = New Point(10, 10)
                    loadFumehoodConfigSummary()
                Else
                    gbConfigSummarySP.Visible = True
                    gbConfigSummarySP.Location = New Point(10, 10)
                    loadSetpointConfigSummary()
                End If

        End Select
    End Sub

    Friend Sub resetVisibility()
        ' Only the form's direct children are set here. Controls nested inside a group box are
        ' hidden through their parent but keep their own Visible setting.
        For Each ctrl In Controls
            ctrl.Visible = False
        Next
    End Sub

End Class
