' Declares the designer side of a Windows Forms dialog: the controls it owns and a handful of
' private state fields, with no procedures at all. Controls are grouped into panels for analog,
' dry-contact, BACnet and fume hood inputs, with radio buttons and check boxes to choose between
' them. Text boxes are repeated per channel with vav0 to vav3 prefixes, while vav0123 boxes hold
' one value each. Every control field is WithEvents, so Handles clauses anywhere in the class bind
' to them and follow whatever instance is assigned. Friend access lets other code in the assembly
' reach them directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields compile to properties, so replacing a control instance at run time
    ''' detaches Handles-clause handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblSelectMode As System.Windows.Forms.Label
    ''' <summary>
    ''' pnlAnalogInput, pnlBACnetInput, pnlDigitalInputs and pnlFumeHoodMode are separate
    ''' containers, so hiding or disabling one panel affects every control placed inside it without
    ''' touching the others.
    ''' </summary>
    Friend WithEvents pnlAnalogInput As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnalogStep1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSensitivity As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four Mu and Eu text boxes are plain TextBox controls, so they hold strings; any numeric
    ''' use needs parsing, and the AllowedCharacters constants below are the only character sets
    ''' declared here.
    ''' </summary>
    Friend WithEvents txtMuLow As System.Windows.Forms.TextBox
    Friend WithEvents txtMuHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtEuHigh As System.Windows.Forms.TextBox
    Friend WithEvents txtEuLow As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox returns its choice through SelectedIndex or SelectedItem, and SelectedIndex is -1
    ''' while nothing is chosen, so readers of cmboValveSize must handle that state.
    ''' </summary>
    Friend WithEvents cmboValveSize As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The main menu has File and View branches; RefreshToolStripMenuItem, CloseToolStripMenuItem,
    ''' ExitToolStripMenuItem and ControllerInformationToolStripMenuItem hang from them, and
    ''' ToolStripSeparator1 is only a visual divider with no click behavior.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' cmdUpdateScreen and cmdUpdateControllerAo mirror the RefreshScreen and UpdateController
    ''' items of cmsReadWrite, so the same two actions can be reached from a button or from the
    ''' context menu.
    ''' </summary>
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateControllerAo As System.Windows.Forms.Button
    ''' <summary>
    ''' WinForms radio buttons with AutoCheck uncheck each other only within the same parent
    ''' container, so these input-mode buttons exclude one another only if they share a panel or
    ''' group box.
    ''' </summary>
    Friend WithEvents rbCommunicationsBacnet As System.Windows.Forms.RadioButton
    Friend WithEvents rbDryContactInput As System.Windows.Forms.RadioButton
    Friend WithEvents rbAnalogInput As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' rbVoltage and rbCurrent form a second two-way choice. If they sit in a different container
    ''' from the mode buttons above, choosing one does not clear a mode selection.
    ''' </summary>
    Friend WithEvents rbVoltage As System.Windows.Forms.RadioButton
    Friend WithEvents rbCurrent As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' pnlBACnetInput and pnlDigitalInputs are declared next to each other but are independent
    ''' containers; nothing in these declarations links their visibility.
    ''' </summary>
    Friend WithEvents pnlBACnetInput As System.Windows.Forms.Panel
    Friend WithEvents pnlDigitalInputs As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Digital-input setpoints come in four pairs, suffixed 00, 01, 10 and 11, each with a
    ''' description box and a value box. Code touching one suffix usually has to handle all four to
    ''' keep the table consistent.
    ''' </summary>
    Friend WithEvents txtDi11SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi10SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi01SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi00SetpointDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtDi11Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txtDi10Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtDi01Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txtDi00Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtBACnetDefaultSetpoint, txtbacDevId and txtReinitDevice are free-text boxes, so values
    ''' typed here are not range-limited by the control itself.
    ''' </summary>
    Friend WithEvents txtBACnetDefaultSetpoint As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblMaxInputUnits As System.Windows.Forms.Label
    Friend WithEvents lblMinInputUnits As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmsReadWrite is a ContextMenuStrip; it shows only on controls whose ContextMenuStrip
    ''' property is set to it. Its two items, RefreshScreen and UpdateController, duplicate the
    ''' screen-refresh and controller-update actions.
    ''' </summary>
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmboBacBaud offers fixed choices, unlike the free-text BACnet boxes, so its value is limited
    ''' to whatever items the list is filled with.
    ''' </summary>
    Friend WithEvents cmboBacBaud As System.Windows.Forms.ComboBox
    Friend WithEvents txtReinitDevice As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' rbFumehoodMode and rbResitive join the other radio buttons; the spelling of rbResitive must
    ''' be kept exactly in any Handles clause or reference.
    ''' </summary>
    Friend WithEvents rbFumehoodMode As System.Windows.Forms.RadioButton
    Friend WithEvents rbResitive As System.Windows.Forms.RadioButton
    Friend WithEvents pnlFumeHoodMode As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' Per-channel settings follow the pattern txt_vavN_Cfg_name with N from 0 to 3; loops or
    ''' lookups that build these names as strings must match each name's spelling and casing, such
    ''' as Cfg versus cfg and fvdevAlarm versus cfmDevalarm.
    ''' </summary>
    Friend WithEvents txt_vav3_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvdevAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txt_vav3_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_cfg_setpoint As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmAlarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmAlarm_lower_limit As System.Windows.Forms.TextBox
    ''' <summary>
    ''' gbSashConfiguration holds four sash radio buttons (none, vertical, horizontal, combined). As
    ''' they share this group box, checking one clears the other three.
    ''' </summary>
    Friend WithEvents gbSashConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents rbCombSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbHorzSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbNoSashInputs As System.Windows.Forms.RadioButton
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents gbSashDimensions As System.Windows.Forms.GroupBox
    Friend WithEvents lblmvsw As System.Windows.Forms.Label
    Friend WithEvents lblmhsh As System.Windows.Forms.Label
    Friend WithEvents lblmhsw As System.Windows.Forms.Label
    Friend WithEvents lblmvsh As System.Windows.Forms.Label
    Friend WithEvents lblbsh As System.Windows.Forms.Label
    Friend WithEvents lblash As System.Windows.Forms.Label
    ''' <summary>
    ''' Sash dimension boxes are split between gbVertDim and gbHorzDim, so disabling one group box
    ''' disables its width and height boxes together while leaving the slot height boxes alone.
    ''' </summary>
    Friend WithEvents txtMaxHorzSashHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxHorzSashWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxVertSashHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxVertSashWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtBypassSlotHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtAirfoilSlotHeight As System.Windows.Forms.TextBox
    Friend WithEvents gbVertDim As System.Windows.Forms.GroupBox
    Friend WithEvents gbHorzDim As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fields with the vav0123 prefix are single boxes, one per alarm enable, in-delay or
    ''' out-delay, rather than one per channel. A value entered here is shared by all four channels,
    ''' not stored per channel like the txt_vavN boxes.
    ''' </summary>
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_sashpositionalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmDevalarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_cfmAlarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvdevAlarm_enable As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvdevAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvdevAlarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvAlarm_enable As System.Windows.Forms.TextBox
    ''' <summary>
    ''' chkFumeHoodModeSelect and chkSetpointModeSelect are check boxes, so unlike the radio buttons
    ''' they can both be checked or both cleared at once.
    ''' </summary>
    Friend WithEvents chkFumeHoodModeSelect As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetpointModeSelect As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ProgressBar1 and lblDiskAction give progress feedback; ProgressBar1.Value must stay between
    ''' its Minimum and Maximum or setting it throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDiskAction As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents lblSashAlarms As System.Windows.Forms.Label
    Friend WithEvents lblVelocityAlarms As System.Windows.Forms.Label
    Friend WithEvents lblVolumeAlarms As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtbacDevId As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' CmboUnits is spelled with a capital C, unlike the other combo boxes, and references must
    ''' match it exactly.
    ''' </summary>
    Friend WithEvents CmboUnits As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' txtUVLMax and txtUVLMin are a pair of text boxes with matching labels; as strings, nothing
    ''' in the controls stops the minimum from exceeding the maximum.
    ''' </summary>
    Friend WithEvents txtUVLMax As System.Windows.Forms.TextBox
    Friend WithEvents lblUVLMax As System.Windows.Forms.Label
    Friend WithEvents txtUVLMin As System.Windows.Forms.TextBox
    Friend WithEvents lblUVLMin As System.Windows.Forms.Label
    Friend WithEvents lblAVC4KSetpoint As System.Windows.Forms.Label
    Friend WithEvents lblReinitDevice As System.Windows.Forms.Label
    Friend WithEvents lblBacBaud As System.Windows.Forms.Label
    Friend WithEvents lblBACnetUnits As System.Windows.Forms.Label
    Friend WithEvents lblBACnetDefaultSetpoint As System.Windows.Forms.Label
    Friend WithEvents lblbacDevId As System.Windows.Forms.Label
    ''' <summary>
    ''' cmdConfigBACnet pairs with the BACnetConfigPressed flag below, which starts False when the
    ''' form is created.
    ''' </summary>
    Friend WithEvents cmdConfigBACnet As System.Windows.Forms.Button
    Friend WithEvents pnlVolLimits As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBACnetAV6 As System.Windows.Forms.Label
    Friend WithEvents lblBACnetAV5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as Nothing, so string operations on ValveDefaultSettings before it is assigned raise
    ''' NullReferenceException; comparisons with = treat Nothing as an empty string.
    ''' </summary>
    Private ValveDefaultSettings As String
    ''' <summary>
    ''' Also starts as Nothing. SashModeSelect is a String, not an enum, so any set of mode values
    ''' is a matter of convention in the code that assigns it.
    ''' </summary>
    Private SashModeSelect As String

    'Change for Fan Proving
    Dim ChangeInRow0 As Boolean
    ''' <summary>
    ''' ChangeInRow0 through ChangeInRow3 are four independent flags, one per row, that all start
    ''' False. Class-level Dim in a class is Private, so they are as hidden as the Private fields.
    ''' </summary>
    Dim ChangeInRow1 As Boolean
    Dim ChangeInRow2 As Boolean
    Dim ChangeInRow3 As Boolean
    ''' <summary>
    ''' Starts as Nothing, like the other String fields.
    ''' </summary>
    Private PurgeCfgHowPurgeTemp As String
    'End change
    Private FormLoading As Boolean
    ''' <summary>
    ''' AlertUser is an Integer that starts at 0, so code treating it as a counter or code reads 0
    ''' until something assigns it.
    ''' </summary>
    Private AlertUser As Integer
    ''' <summary>
    ''' A character test against this set accepts only the ten ASCII digits, so a minus sign, a
    ''' space or a decimal point is rejected: "12" passes, "-12" and "1.5" do not.
    ''' </summary>
    Private Const AllowedCharactersInt As String = "0123456789"
    ''' <summary>
    ''' Adds only the period to the digit set. "1.5" passes character by character, but so does
    ''' "1.2.3", because per-character checks do not count periods; negatives and exponents such as
    ''' "1e3" are rejected.
    ''' </summary>
    Private Const AllowedCharactersFloat As String = "0123456789."
    'BACnet changes
    Private BACnetChosen As Boolean
    ''' <summary>
    ''' A Point holds two integers, X and Y, and starts at (0, 0) until assigned.
    ''' </summary>
    Dim BaseSize As Point

    ''' <summary>
    ''' Starts False when the form instance is created and keeps whatever is assigned for the
    ''' lifetime of that instance.
    ''' </summary>
    Private BACnetConfigPressed As Boolean
    ''' <summary>
    ''' SelectSetpointOpen is the only Public field here, so code outside the assembly can read or
    ''' set it directly. It starts False for each new form instance.
    ''' </summary>
    Public SelectSetpointOpen As Boolean

End Class
