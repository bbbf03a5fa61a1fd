' Shows device settings on demand: each button handler sends one named command through
' CallButtomCommand, then copies shared variables into this form's text boxes and combo boxes.
' While the command runs, the command button group on the default instance of frmCommunications is
' disabled, and it is re-enabled afterwards, so both forms share that group's state. The shared
' values are read only after the call returns, so the controls show whatever those variables hold
' at that moment. Each command string matches the suffix of its button's name.
Partial Public Class frmViewAll
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The group is re-enabled only when CallButtomCommand returns normally; if it throws, the
    ''' group stays disabled and the field updates below are skipped.
    ''' </summary>
    Private Sub btn_lfecCut_Click(sender As Object, e As EventArgs) Handles btn_lfecCut.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("lfecCut")
        frmCommunications.gbCommandButtons.Enabled = True
        ' The six boxes take four threshold values and then two side-flow settings in a fixed
        ' order, so the numbering of txt_lfecCut1 to txt_lfecCut6 must stay in step with these
        ' assignments.
        txt_lfecCut1.Text = LFECCutDisable1_2
        txt_lfecCut2.Text = LFECCutEnable1_2
        txt_lfecCut3.Text = LFECCutDisable3_4
        txt_lfecCut4.Text = LFECCutEnable3_4
        txt_lfecCut5.Text = HzToDisableLFEC1SideFlow
        txt_lfecCut6.Text = ValvePercentToDisableLFEC1SideFlow
    End Sub


    Private Sub btn_actCh_Click(sender As Object, e As EventArgs) Handles btn_actCh.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("actCh")
        frmCommunications.gbCommandButtons.Enabled = True
        cmbo_actCh.Text = ActiveChannels
    End Sub


    Private Sub btn_aoScale_Click(sender As Object, e As EventArgs) Handles btn_aoScale.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("aoScale")
        frmCommunications.gbCommandButtons.Enabled = True

        txt_AoScale1.Text = aoScale1
        txt_AoScale1FullScaleOutput.Text = aoScale1FullScaleOutput
        ' The two calibration points are each an x and y pair, and they fill four separate boxes.
        txt_AoScale1Cal1x.Text = aoScale1Cal1x
        txt_AoScale1Cal1y.Text = aoScale1Cal1y
        txt_AoScale1Cal2x.Text = aoScale1Cal2x
        txt_AoScale1Cal2y.Text = aoScale1Cal2y
        txt_AoScale1MinOutput.Text = aoScale1MinOutput
        txt_AoScale1MaxOutput.Text = aoScale1Maxoutput
    End Sub

    Private Sub btn_flshCnt_Click(sender As Object, e As EventArgs) Handles btn_flshCnt.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("flshCnt")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_FlashCount.Text = FlashCount
    End Sub

    Private Sub btn_adjCfm_Click(sender As Object, e As EventArgs) Handles btn_adjCfm.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("adjCfm")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_adjCfm0.Text = adjCfm0
        txt_adjCfm1.Text = adjCfm1
    End Sub

    Private Sub btn_aoCfg_Click(sender As Object, e As EventArgs) Handles btn_aoCfg.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("aoCfg")
        frmCommunications.gbCommandButtons.Enabled = True
        cmbo_AoCfg1.Text = AoCfg1
        cmbo_AoCfg1Mode.Text = AoCfg1Mode
        cmbo_AoCfg1Units.Text = AoCfg1Units
        txt_AoCfg1UserSetting.Text = AoCfg1UserSetting
    End Sub

    Private Sub btn_bacBaud_Click(sender As Object, e As EventArgs) Handles btn_bacBaud.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("bacBaud")
        frmCommunications.gbCommandButtons.Enabled = True
        cmbo_BACnetSpeed.Text = BACnetSpeed
        txt_BACnetDeviceObjectName.Text = BACnetDeviceObjectName
        txt_BACnetDeviceObjectDescription.Text = BACnetDeviceObjectDescription
    End Sub

    Private Sub btn_bacDevId_Click(sender As Object, e As EventArgs) Handles btn_bacDevId.Click
        frmCommunications.gbCommandButtons.Enabled = False
        CallButtomCommand("bacDevId")
        frmCommunications.gbCommandButtons.Enabled = True
        txt_BACnetDeviceId.Text = BACnetDeviceId
    End Sub

End Class
