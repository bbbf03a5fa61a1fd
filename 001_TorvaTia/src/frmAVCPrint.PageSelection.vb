' Shows exactly one settings panel of the print form at a fixed spot, chosen by a page name
' string. resetVisibility hides the form's top-level controls, and SelectPage then turns one group
' box on and moves it to BOX_POINT. SelectPage hides nothing itself, so only one panel shows if
' the reset runs first; otherwise panels chosen earlier stay visible under the new one. For the
' configuration summary, it reads the stored mode setting to choose between two summary panels and
' calls the matching loader to fill the chosen one.
Partial Public Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every settings panel is moved to this one point, so whichever panel is chosen prints at the
    ''' same spot, the same point the two summary panels use.
    ''' </summary>
    Private BOX_POINT As New Point(10, 10)

    ''' <summary>
    ''' Summary panel chosen by the Configuration Summary case when the mode setting is 3 or more;
    ''' lower modes use gbConfigSummarySP instead.
    ''' </summary>
    Friend WithEvents gbConfigSummaryFH As GroupBox


    ''' <summary>
    ''' Compares name against each case string, most of them tab page identifiers and two of them
    ''' plain titles ("User Info", "Configuration Summary"). A name that matches no case changes
    ''' nothing on the form. Each case sets its panel visible and then moves it, so the panel prints
    ''' at BOX_POINT whatever its design-time position.
    ''' </summary>
    Friend Sub SelectPage(ByVal name As String)
        Select Case name
            Case "tpAVC6_ID"
                Me.gbIdentification.Visible = True
                Me.gbIdentification.Location = BOX_POINT

            Case "tpAVC6_aiScale1"
                Me.gbAiScale1.Visible = True
                Me.gbAiScale1.Location = BOX_POINT

            Case "tpAVC6_aiScale2"
                Me.gbAiScale2.Visible = True
                Me.gbAiScale2.Location = BOX_POINT

            Case "tpAVC6_aiScale3"
                Me.gbAiScale3.Visible = True
                Me.gbAiScale3.Location = BOX_POINT

            Case "tpAVC6_aiScale4"
                Me.gbAiScale4.Visible = True
                Me.gbAiScale4.Location = BOX_POINT

            Case "tpAVC6_aoScale1"
                Me.gbAoScale1.Visible = True
                Me.gbAoScale1.Location = BOX_POINT

            Case "tpAVC6_aoScale2"
                Me.gbAoScale2.Visible = True
                Me.gbAoScale2.Location = BOX_POINT

            Case "tpAVC6_aoScale3"
                Me.gbAoScale3.Visible = True
                Me.gbAoScale3.Location = BOX_POINT

            Case "tpAVC6_aoScale4"
                Me.gbAoScale4.Visible = True
                Me.gbAoScale4.Location = BOX_POINT

            Case "tpAVC6_aoCfg1"
                Me.gbAoCfg1.Visible = True
                Me.gbAoCfg1.Location = BOX_POINT

            Case "tpAVC6_aoCfg2"
                Me.gbAoCfg2.Visible = True
                Me.gbAoCfg2.Location = BOX_POINT

            Case "tpAVC6_aoCfg3"
                Me.gbAoCfg3.Visible = True
                Me.gbAoCfg3.Location = BOX_POINT

            Case "tpAVC6_aoCfg4"
                Me.gbAoCfg4.Visible = True
                Me.gbAoCfg4.Location = BOX_POINT

            Case "tpAVC6_DI"
                Me.gbDigitalInput.Visible = True
                Me.gbDigitalInput.Location = BOX_POINT

            Case "tpAVC6_vavCfg0"
                Me.gbVav0.Visible = True
                Me.gbVav0.Location = BOX_POINT
            Case "tpAVC6_vavCfg1"
                Me.gbVav1.Visible = True
                Me.gbVav1.Location = BOX_POINT
            Case "tpAVC6_vavCfg2"
                Me.gbVav2.Visible = True
                Me.gbVav2.Location = BOX_POINT
            Case "tpAVC6_vavCfg3"
                Me.gbVav3.Visible = True
                Me.gbVav3.Location = BOX_POINT

            Case "tpAVC6_cfmAlrm"
                Me.gbCfmAlrm.Visible = True
                Me.gbCfmAlrm.Location = BOX_POINT

            Case "tpAVC6_devAlrm"
                Me.gbDevAlrm.Visible = True
                Me.gbDevAlrm.Location = BOX_POINT

            Case "tpAVC6_EnrgConsAlrm"
                Me.gbEnrgConsAlrm.Visible = True
                Me.gbEnrgConsAlrm.Location = BOX_POINT

            Case "tpAVC6_sashDef"
                Me.gbSashDef.Visible = True
                Me.gbSashDef.Location = BOX_POINT

            Case "tpAVC6_LFEC"
                Me.gbLFEC.Visible = True
                Me.gbLFEC.Location = BOX_POINT

            Case "tpAVC6_Actuator"
                Me.gbAct.Visible = True
                Me.gbAct.Location = BOX_POINT

            Case "tpAVC6_CFMCh1"
                Me.gbCFMCh1.Visible = True
                Me.gbCFMCh1.Location = BOX_POINT

            Case "tpAVC6_CFMCh2"
                Me.gbCFMCh2.Visible = True
                Me.gbCFMCh2.Location = BOX_POINT

            Case "tpAVC6_DisplayUnits"
                Me.gbDisplayUnits.Visible = True
                Me.gbDisplayUnits.Location = BOX_POINT

            Case "tpAVC6_BACnet"
                Me.gbBACnet.Visible = True
                Me.gbBACnet.Location = BOX_POINT

            Case "tpAVC6_FHPurge"
                Me.gbPurge.Visible = True
                Me.gbPurge.Location = BOX_POINT

            Case "tpAVC6_ControlSettings"
                Me.gbControl.Visible = True
                Me.gbControl.Location = BOX_POINT

            Case "User Info"
                Me.gbUserInfo.Visible = True
                Me.gbUserInfo.Location = BOX_POINT

            Case "tpAVC6_EPI"
                Me.gbEPI.Visible = True
                Me.gbEPI.Location = BOX_POINT

            Case "tpAVC6_RelayOutput"
                Me.gbRelayOutput.Visible = True
                Me.gbRelayOutput.Location = BOX_POINT

            Case "Configuration Summary"
                ' CDbl converts the stored mode before comparing, so "3" or 3 gives 3.0 and picks
                ' the FH panel, while 2 or 2.5 picks the SP panel. A value that cannot be
                ' converted raises InvalidCastException here, before either panel is made visible.
                If (CDbl(AVCVariables.AVC6_avSet1_Mode) >= 3) Then
                    Me.gbConfigSummaryFH.Visible = True
                    Me.gbConfigSummaryFH.Location = New Point(10, 10)
                    ' The loader runs only on this branch, so the setpoint summary is not loaded
                    ' when the FH panel is chosen, and the reverse.
                    loadFumehoodConfigSummary()
                Else
                    Me.gbConfigSummarySP.Visible = True
                    Me.gbConfigSummarySP.Location = New Point(10, 10)
                    loadSetpointConfigSummary()
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Sets Visible to False on every control directly in Me.Controls, the panels included.
    ''' Controls nested inside a group box keep their own setting and are hidden only through their
    ''' parent. Because the loop variable is Object, Visible is resolved by late binding at run
    ''' time.
    ''' </summary>
    Friend Sub resetVisibility()
        For Each ctrl As Object In Me.Controls
            ctrl.Visible = False
        Next
    End Sub

End Class
