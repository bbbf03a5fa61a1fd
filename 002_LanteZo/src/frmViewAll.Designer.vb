<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewAll
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_actCh As System.Windows.Forms.Button
    Friend WithEvents btn_bacDevId As System.Windows.Forms.Button
    Friend WithEvents btn_bacBaud As System.Windows.Forms.Button
    Friend WithEvents btn_adjCfm As System.Windows.Forms.Button
    Friend WithEvents btn_aoScale As System.Windows.Forms.Button
    Friend WithEvents btn_aoCfg As System.Windows.Forms.Button
    Friend WithEvents btn_eSn As System.Windows.Forms.Button
    Friend WithEvents btn_cfmCal_1 As System.Windows.Forms.Button
    Friend WithEvents btn_cfmCal_0 As System.Windows.Forms.Button
    Friend WithEvents btn_filtc As System.Windows.Forms.Button
    Friend WithEvents btn_flUnits As System.Windows.Forms.Button
    Friend WithEvents btn_mfrDate As System.Windows.Forms.Button
    Friend WithEvents btn_modelString As System.Windows.Forms.Button
    Friend WithEvents btn_ftune As System.Windows.Forms.Button
    Friend WithEvents btn_tagString As System.Windows.Forms.Button
    Friend WithEvents btn_lfecOn As System.Windows.Forms.Button
    Friend WithEvents btn_lfecOff As System.Windows.Forms.Button
    Friend WithEvents btn_lfecCut As System.Windows.Forms.Button
    Friend WithEvents btn_flshCnt As System.Windows.Forms.Button
    Friend WithEvents btn_fCut As System.Windows.Forms.Button
    Friend WithEvents btn_MaxCfm As System.Windows.Forms.Button
    Friend WithEvents btn_macAddr As System.Windows.Forms.Button
    Friend WithEvents btn_fArea As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txt_lfecCut1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecCut2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecCut4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecCut3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecCut6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecCut5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1Cal2y As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1Cal2x As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1Cal1y As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1Cal1x As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1FullScaleOutput As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1MaxOutput As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoScale1MinOutput As System.Windows.Forms.TextBox
    Friend WithEvents txt_FlashCount As System.Windows.Forms.TextBox
    Friend WithEvents txt_adjCfm1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_adjCfm0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AoCfg1UserSetting As System.Windows.Forms.TextBox
    Friend WithEvents txt_BACnetDeviceObjectDescription As System.Windows.Forms.TextBox
    Friend WithEvents txt_BACnetDeviceObjectName As System.Windows.Forms.TextBox
    Friend WithEvents txt_BACnetDeviceId As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal0Ch1_2HighCfm As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal0Ch1_2HighHz As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal0Ch1_2LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal0Ch1_2LowHz As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal1Ch3_4HighCfm As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal1Ch3_4HighHz As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal1Ch3_4LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmCal1Ch3_4LowHz As System.Windows.Forms.TextBox
    Friend WithEvents txt_ElecSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents txt_DuctArea As System.Windows.Forms.TextBox
    Friend WithEvents txt_MinFreq3_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_MinFreq1_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hi_LoCutoffRatio3_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Hi_LoCutoffRatio1_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AO1Filter As System.Windows.Forms.TextBox
    Friend WithEvents txt_CfmFilter As System.Windows.Forms.TextBox
    Friend WithEvents txt_FtunefAtFilterMax As System.Windows.Forms.TextBox
    Friend WithEvents txt_FtuneFilterMax As System.Windows.Forms.TextBox
    Friend WithEvents txt_macAddress As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOff4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOff3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOff2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOff1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOn4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOn3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOn2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_lfecOn1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_maxCfm3_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_maxCfm1_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_DevMfrDate As System.Windows.Forms.TextBox
    Friend WithEvents txt_DevModelString As System.Windows.Forms.TextBox
    Friend WithEvents txt_DevTagString As System.Windows.Forms.TextBox
    Friend WithEvents btnGetAll As System.Windows.Forms.Button
    Friend WithEvents btn_Write_filtc As System.Windows.Forms.Button
    Friend WithEvents btn_Write_flUnits As System.Windows.Forms.Button
    Friend WithEvents btn_Write_mfrDate As System.Windows.Forms.Button
    Friend WithEvents btn_Write_modelString As System.Windows.Forms.Button
    Friend WithEvents btn_Write_ftune As System.Windows.Forms.Button
    Friend WithEvents btn_Write_tagString As System.Windows.Forms.Button
    Friend WithEvents btn_Write_lfecOff As System.Windows.Forms.Button
    Friend WithEvents btn_Write_lfecOn As System.Windows.Forms.Button
    Friend WithEvents btn_Write_flshCnt As System.Windows.Forms.Button
    Friend WithEvents btn_Write_fCut As System.Windows.Forms.Button
    Friend WithEvents btn_Write_maxCfm As System.Windows.Forms.Button
    Friend WithEvents btn_Write_macAddr As System.Windows.Forms.Button
    Friend WithEvents btn_Write_fArea As System.Windows.Forms.Button
    Friend WithEvents btn_Write_eSn As System.Windows.Forms.Button
    Friend WithEvents btn_Write_cfmCal_1 As System.Windows.Forms.Button
    Friend WithEvents btn_Write_cfmCal_0 As System.Windows.Forms.Button
    Friend WithEvents btn_Write_actCh As System.Windows.Forms.Button
    Friend WithEvents btn_Write_BacDevId As System.Windows.Forms.Button
    Friend WithEvents btn_Write_bacBaud As System.Windows.Forms.Button
    Friend WithEvents btn_Write_adjCfm As System.Windows.Forms.Button
    Friend WithEvents btn_Write_aoScale As System.Windows.Forms.Button
    Friend WithEvents btn_Write_aoCfg As System.Windows.Forms.Button
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents cmbo_actCh As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_BACnetSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_AoCfg1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_AoCfg1Mode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_CfmCal0 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_CfmCal1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_flUnitsBacnet As System.Windows.Forms.ComboBox
    Friend WithEvents cmbo_flUnitsDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Write_lfecCut As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FILEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_maxCfmSystem As System.Windows.Forms.TextBox
    Friend WithEvents txt_maxCfmLocal As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabValveCommands As System.Windows.Forms.TabPage
    Friend WithEvents tabAimCommands As System.Windows.Forms.TabPage
    Friend WithEvents cmbo_AoCfg1Units As System.Windows.Forms.ComboBox
    Friend WithEvents cmboAimTotalizerMode As System.Windows.Forms.ComboBox
    Friend WithEvents btnWriteAimTotalizer As System.Windows.Forms.Button
    Friend WithEvents btnWriteAimName As System.Windows.Forms.Button
    Friend WithEvents btnWriteAimHostEsn As System.Windows.Forms.Button
    Friend WithEvents btnWriteAimAccunetId As System.Windows.Forms.Button
    Friend WithEvents txtAimEsn As System.Windows.Forms.TextBox
    Friend WithEvents btnWriteAimFlshCnt As System.Windows.Forms.Button
    Friend WithEvents btnWriteAimEsn As System.Windows.Forms.Button
    Friend WithEvents txtAimCpuType As System.Windows.Forms.TextBox
    Friend WithEvents txtAimAccunetId As System.Windows.Forms.TextBox
    Friend WithEvents txtAimVarOut As System.Windows.Forms.TextBox
    Friend WithEvents txtAimCpuId As System.Windows.Forms.TextBox
    Friend WithEvents txtAimFlDirty As System.Windows.Forms.TextBox
    Friend WithEvents txtAimHostEsn As System.Windows.Forms.TextBox
    Friend WithEvents txtAimFlshCnt As System.Windows.Forms.TextBox
    Friend WithEvents txtAimVersion As System.Windows.Forms.TextBox
    Friend WithEvents txtAimName As System.Windows.Forms.TextBox
    Friend WithEvents txtAimProbeV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimTotalizerMode1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimNodeMap1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimTotalizerMode2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimProbeV1 As System.Windows.Forms.TextBox
    Friend WithEvents btnAimSum As System.Windows.Forms.Button
    Friend WithEvents btnAimTotalizer As System.Windows.Forms.Button
    Friend WithEvents btnAimNodeMap As System.Windows.Forms.Button
    Friend WithEvents btnAimVarOut As System.Windows.Forms.Button
    Friend WithEvents btnAimAccunetId As System.Windows.Forms.Button
    Friend WithEvents btnAimProbe As System.Windows.Forms.Button
    Friend WithEvents btnAimName As System.Windows.Forms.Button
    Friend WithEvents btnAimCpuType As System.Windows.Forms.Button
    Friend WithEvents btnAimFlshCnt As System.Windows.Forms.Button
    Friend WithEvents btnAimFlDirty As System.Windows.Forms.Button
    Friend WithEvents btnAimCpuId As System.Windows.Forms.Button
    Friend WithEvents btnAimHostEsn As System.Windows.Forms.Button
    Friend WithEvents btnAimVersion As System.Windows.Forms.Button
    Friend WithEvents btnAimEsn As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtAimSum1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimProbeV3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimSum2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimNodeMap4 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimNodeMap3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAimNodeMap2 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
